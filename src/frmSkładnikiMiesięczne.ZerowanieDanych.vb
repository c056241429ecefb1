' Resets the monthly-components form whenever the settlement period changes. It zeroes the
' sickness and benefit inputs, clears the worked-days boxes and rebuilds a twelve-month window
' that runs backwards from the month before the settlement month. The settlement month and year
' are read as text from labels on frmKalkulatorWynagrodzeń and turned into numbers held in
' class-level fields. intMiesiąc then steps back one month per slot, while ZamianaMiesiąca
' supplies the month name used for each slot's label and for detecting the year change. Each slot
' also gets its expected working-days figure from a per-year table. After WpisMiesięcy runs, the
' amounts on this form and on frmSkładnikiZmienne are reset to "0,00", the percentage spinners
' return to their default and both header labels are rewritten.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'Procedura zerująca dane po wejściu w zakładkę i zmianie okresu rozliczeniowego
    Function ZerowanieDanych()
        'Zerowanie pól chorobowych i zasiłkowych
        For Each _control As Control In GroupBox1.Controls
            ' Only the children of GroupBox1's direct children are visited, so a TextBox placed
            ' straight inside GroupBox1 is not reset. The type test is exact, so a control of a
            ' class derived from TextBox is skipped as well.
            For Each _pole As Control In _control.Controls
                If _pole.GetType Is GetType(TextBox) Then
                    ' The sickness and benefit fields get a plain "0", unlike the amount fields
                    ' further down, which get "0,00".
                    _pole.Text = "0"
                End If
            Next
        Next
        ' The worked-days boxes for all twelve slots are left empty rather than zero, while the
        ' expected-days boxes are refilled from the tables below.
        txtPrzepracowałMiesiąc1.Text = ""
        txtPrzepracowałMiesiąc2.Text = ""
        txtPrzepracowałMiesiąc3.Text = ""
        txtPrzepracowałMiesiąc4.Text = ""
        txtPrzepracowałMiesiąc5.Text = ""
        txtPrzepracowałMiesiąc6.Text = ""
        txtPrzepracowałMiesiąc7.Text = ""
        txtPrzepracowałMiesiąc8.Text = ""
        txtPrzepracowałMiesiąc9.Text = ""
        txtPrzepracowałMiesiąc10.Text = ""
        txtPrzepracowałMiesiąc11.Text = ""
        txtPrzepracowałMiesiąc12.Text = ""

        'Zliczanie dni roboczych w zależności od roku
        Dim dni2011() As Integer = {20, 20, 23, 20, 21, 21, 21, 22, 22, 21, 20, 21} 'w roku 2011r.
        ' Each table holds twelve entries in calendar order, index 0 for January, and is read with
        ' intMiesiąc - 1. A further year needs both a new array here and a matching Case in each
        ' of the twelve Select blocks below.
        Dim dni2012() As Integer = {21, 21, 22, 20, 21, 20, 22, 22, 20, 23, 21, 19} 'w roku 2012r.
        Dim dni2013() As Integer = {22, 20, 21, 21, 20, 20, 23, 21, 21, 23, 19, 20} 'w roku 2013r.
        Dim dni2014() As Integer = {21, 20, 21, 21, 20, 20, 23, 20, 22, 23, 18, 21} 'w roku 2014r.
        Dim dni2015() As Integer = {20, 20, 22, 21, 20, 21, 23, 20, 22, 22, 20, 21} 'w roku 2015r.
        Dim dni2016() As Integer = {19, 21, 22, 21, 20, 22, 21, 22, 22, 21, 20, 21} 'w roku 2016r.
        Dim dni2017() As Integer = {21, 20, 23, 19, 21, 21, 21, 22, 21, 22, 20, 19} 'w roku 2017r.
        Dim dni2018() As Integer = {21, 20, 22, 20, 20, 21, 22, 22, 20, 23, 21, 19} 'w roku 2018r.
        Dim dni2019() As Integer = {22, 20, 21, 21, 21, 19, 23, 21, 21, 23, 19, 20} 'w roku 2019r.

        'Aktualizacja miesięcy
        Dim strOkresRozliczeniowyMiesiąc As String
        ' The label text must match one of these lower-case Polish names exactly. Any other text
        ' matches no Case, and intMiesiącRozliczeniowyCyfrowo keeps the value it had before the
        ' call.
        strOkresRozliczeniowyMiesiąc = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text
        Select Case strOkresRozliczeniowyMiesiąc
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
        ' CInt throws if the year label does not hold a whole number, so that label must be filled
        ' before this method runs.
        intRokRozliczeniowyCyfrowo = CInt(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text) 'Pobieranie informacji o wybranym roku rozliczeniowym
        ' The string is built in year/month/day order, e.g. "2015/3/01" for marzec 2015, and
        ' converted when it is assigned to datOkresRozliczeniowy. The next line reads its Month
        ' back.
        datOkresRozliczeniowy = CStr(intRokRozliczeniowyCyfrowo) & "/" & intMiesiącRozliczeniowyCyfrowo & "/01"
        ' The first slot is the month before the settlement month: marzec gives 3 - 1 = 2, while
        ' styczeń gives 0, which the wrap below turns into 12.
        intMiesiąc = datOkresRozliczeniowy.Month - 1
        If intMiesiąc <= 0 Then
            intMiesiąc = intMiesiąc + 12
        End If
        ' strMiesiącSłownie is read right after this call, so the call has to stay ahead of the
        ' December test and of the label text.
        ZamianaMiesiąca()
        ' Landing on December means the window has crossed into the previous year, so the shared
        ' year drops by one and every later slot uses the lowered value. For settlement styczeń
        ' 2015, the first slot is month 12 and, once named grudzień, is labelled with 2014.
        If strMiesiącSłownie = "grudzień" Then
            ' This overwrites the shared field itself, so after the method returns
            ' intRokRozliczeniowyCyfrowo holds the year shown on the last slot's label, not the
            ' settlement year.
            intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
        Else
        End If
        lblMiesiąc1.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo
        ' Only 2011 to 2019 have tables. For any other year no Case matches, and
        ' txtMiałPrzepracowaćMiesiąc1 keeps its earlier text because nothing above clears it. The
        ' Integer taken from the table is converted to text on assignment.
        Select Case intRokRozliczeniowyCyfrowo 'Przydzielanie liczby dni roboczych w zależności od roku rozliczeniowego
            Case 2011
                ' Worked example: for settlement marzec 2011, intMiesiąc is 2, so dni2011(1) is
                ' read.
                txtMiałPrzepracowaćMiesiąc1.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc1.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc1.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc1.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc1.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc1.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc1.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc1.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc1.Text = dni2019(intMiesiąc - 1)
        End Select

        ' Each following block repeats the same steps for the next older slot: step back one
        ' month, wrap 0 to 12, refresh the name, lower the year on December, then set that slot's
        ' label and expected days.
        intMiesiąc = intMiesiąc - 1
        If intMiesiąc <= 0 Then
            intMiesiąc = intMiesiąc + 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
        Else
        End If
        lblMiesiąc2.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc2.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc2.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc2.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc2.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc2.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc2.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc2.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc2.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc2.Text = dni2019(intMiesiąc - 1)
        End Select

        intMiesiąc = intMiesiąc - 1
        If intMiesiąc <= 0 Then
            intMiesiąc = intMiesiąc + 12
        End If
        ZamianaMiesiąca()
        ' Worked example: for settlement marzec 2015 the slots so far are 2 and 1, so this third
        ' slot is month 12, and if it is named grudzień the year becomes 2014 for this slot and
        ' all later ones.
        If strMiesiącSłownie = "grudzień" Then
            intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
        Else
        End If
        lblMiesiąc3.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc3.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc3.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc3.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc3.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc3.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc3.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc3.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc3.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc3.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc4.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc4.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc4.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc4.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc4.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc4.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc4.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc4.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc4.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc5.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc5.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc5.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc5.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc5.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc5.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc5.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc5.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc5.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc6.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc6.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc6.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc6.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc6.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc6.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc6.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc6.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc6.Text = dni2019(intMiesiąc - 1)
        End Select

        ' The wrap fires at most once in the window, because intMiesiąc reaches 0 only when the
        ' step back leaves month 1.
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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc7.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc7.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc7.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc7.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc7.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc7.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc7.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc7.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc7.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc8.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc8.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc8.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc8.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc8.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc8.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc8.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc8.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc8.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc9.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc9.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc9.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc9.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc9.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc9.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc9.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc9.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc9.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc10.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc10.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc10.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc10.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc10.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc10.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc10.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc10.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc10.Text = dni2019(intMiesiąc - 1)
        End Select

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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc11.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc11.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc11.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc11.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc11.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc11.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc11.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc11.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc11.Text = dni2019(intMiesiąc - 1)
        End Select

        ' The twelfth slot lands on the same month number as the settlement month, twelve steps
        ' back; for settlement marzec 2015 that is month 3, labelled with the already lowered
        ' year.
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
        Select Case intRokRozliczeniowyCyfrowo
            Case 2011
                txtMiałPrzepracowaćMiesiąc12.Text = dni2011(intMiesiąc - 1)
            Case 2012
                txtMiałPrzepracowaćMiesiąc12.Text = dni2012(intMiesiąc - 1)
            Case 2013
                txtMiałPrzepracowaćMiesiąc12.Text = dni2013(intMiesiąc - 1)
            Case 2014
                txtMiałPrzepracowaćMiesiąc12.Text = dni2014(intMiesiąc - 1)
            Case 2015
                txtMiałPrzepracowaćMiesiąc12.Text = dni2015(intMiesiąc - 1)
            Case 2016
                txtMiałPrzepracowaćMiesiąc12.Text = dni2016(intMiesiąc - 1)
            Case 2017
                txtMiałPrzepracowaćMiesiąc12.Text = dni2017(intMiesiąc - 1)
            Case 2018
                txtMiałPrzepracowaćMiesiąc12.Text = dni2018(intMiesiąc - 1)
            Case 2019
                txtMiałPrzepracowaćMiesiąc12.Text = dni2019(intMiesiąc - 1)
        End Select
        ' WpisMiesięcy is called only after all twelve labels and expected-days boxes are set, and
        ' before the amount fields below are reset.
        WpisMiesięcy()

        ' Disabled right after every field has been put back to its starting value.
        btnPrzywróćDomyślne.Enabled = False 'Dezaktywizacja przycisku

        'Zerowanie pól obu podstaw w poszczególnych miesiącach: zasiłkowej i wynagrodzeniowej
        For Each _control As Control In GroupBox2.Controls
            ' Text boxes two levels below GroupBox2 get "0,00", written with a comma as the
            ' decimal separator.
            For Each _pole As Control In _control.Controls
                If _pole.GetType Is GetType(TextBox) Then
                    _pole.Text = "0,00"
                End If
            Next
        Next
        For Each _control As Control In GroupBox6.Controls
            For Each _pole As Control In _control.Controls
                ' In GroupBox6 it is Labels, not TextBoxes, that are reset, so a TextBox there
                ' keeps its text.
                If _pole.GetType Is GetType(Label) Then
                    _pole.Text = "0,00"
                End If
            Next
        Next

        'Ustawianie domyślnych NumericUpdown
        nmrProcentMiesiąc1.Value = 13.71D
        ' These are Decimal literals, so 13.71 is read the same under any regional setting.
        nmrProcentMiesiąc2.Value = 13.71D
        ' All twelve monthly spinners get the same default. A value outside a spinner's Minimum to
        ' Maximum range would throw ArgumentOutOfRangeException here.
        nmrProcentMiesiąc3.Value = 13.71D
        nmrProcentMiesiąc4.Value = 13.71D
        nmrProcentMiesiąc5.Value = 13.71D
        nmrProcentMiesiąc6.Value = 13.71D
        nmrProcentMiesiąc7.Value = 13.71D
        nmrProcentMiesiąc8.Value = 13.71D
        nmrProcentMiesiąc9.Value = 13.71D
        nmrProcentMiesiąc10.Value = 13.71D
        nmrProcentMiesiąc11.Value = 13.71D
        nmrProcentMiesiąc12.Value = 13.71D

        'Zerowanie sumy wynagrodzenia/zasiłku w obu kalkulatorach
        lblSumaStałeWynagrodzenia.Text = "0,00"
        ' The two total labels on this form are reset directly because they sit outside the group
        ' boxes walked above.
        lblSumaStałeZasiłki.Text = "0,00"
        ' frmSkładnikiZmienne is reached through its default form instance, so these resets act on
        ' that form's controls with the same two-level walk and exact type tests used on this
        ' form.
        For Each _control As Control In frmSkładnikiZmienne.GroupBox2.Controls
            For Each _pole As Control In _control.Controls
                If _pole.GetType Is GetType(TextBox) Then
                    _pole.Text = "0,00"
                End If
            Next
        Next
        For Each _control As Control In frmSkładnikiZmienne.GroupBox6.Controls
            For Each _pole As Control In _control.Controls
                If _pole.GetType Is GetType(Label) Then
                    _pole.Text = "0,00"
                End If
            Next
        Next
        ' The four totals on frmSkładnikiZmienne are reset one by one because they are not reached
        ' by the group-box walks above.
        frmSkładnikiZmienne.lblSumaZmienneWynagrodzenia.Text = "0,00"
        frmSkładnikiZmienne.lblSumaZmienneZasiłki.Text = "0,00"
        frmSkładnikiZmienne.lblSumaFaktyczneWynagrodzenie.Text = "0,00"
        frmSkładnikiZmienne.lblSumaFaktycznyZasiłek.Text = "0,00"

        ' vbCrLf splits the heading over two lines, and the run of spaces sets the gap between the
        ' two column captions on the second line. Both forms receive identical text.
        Label111.Text = "Podstawa świadczeń chorobowych" & vbCrLf & "wynagrodzenia                    zasiłku"
        frmSkładnikiZmienne.Label111.Text = "Podstawa świadczeń chorobowych" & vbCrLf & "wynagrodzenia                    zasiłku"
    End Function

End Class
