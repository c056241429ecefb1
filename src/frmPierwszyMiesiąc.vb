''' <summary>
''' Collects the pay components of one month, derives a base amount from them and, on saving, passes
''' that base to frmSkładnikiMiesięczne. Each input box has three handlers. Click empties the box,
''' Leave restores or formats it, and TextChanged validates the value, stores it in a class field,
''' adjusts it for the contribution variant in intWariant and calls WyliczPodstawe. The radio
''' buttons and nmrProcent change the variant or rate, then rebuild every component from the boxes.
''' The load handler must run first, as it fills the month's day count and the starting variant.
''' </summary>
Public Class frmPierwszyMiesiąc
    ''' <summary>
    ''' The four component fields are filled by the TextChanged handlers. In variant 2 each holds
    ''' the amount after the percentage cut, and WyliczPodstawe adds them as they stand.
    ''' </summary>
    Public dblWynagrodzenieStałe As Double
    ''' <summary>
    ''' Rate and hour count are only ever set by parsing their boxes and are never reduced, so the
    ''' hourly pay can always be rebuilt from their product.
    ''' </summary>
    Public dblStawkaRGodz As Double
    Public dblIlośćRGodz As Double
    Public dblWynagrodzenieRGodz As Double
    ''' <summary>
    ''' Days actually worked, kept in 0 to 31 by its TextChanged check; zero means the variable part
    ''' is not extrapolated.
    ''' </summary>
    Public intDniPrzepracowane As Integer
    ''' <summary>
    ''' Day count for the month, taken from the year tables in the load handler or typed into
    ''' txtDniDoPrzepracowania; it scales the variable pay.
    ''' </summary>
    Public intDniDoPrzepracowania As Integer
    Public dblWynagrodzenieUzyskane As Double
    Public dblWynagrodzenieZmienne As Double
    Public dblWynagrodzenieStanowisko As Double
    Public dblRazem As Double
    ''' <summary>
    ''' Percentage taken off each component in variant 2, copied from nmrProcent, which the radio
    ''' handler sets to 13.71 or 0.
    ''' </summary>
    Public dblProcent As Double
    Public dblUbezpieczenieWprowadzone As Double
    Public dblUbezpieczenieOdliczane As Double
    ''' <summary>
    ''' Holds 0 until Wariant first runs, then 1, 2 or 3. A value of 0 matches no Case in the
    ''' handlers, so only WyliczPodstawe runs, and it adds the components unreduced.
    ''' </summary>
    Public intWariant As Integer
    ''' <summary>
    ''' Result of WyliczPodstawe; ZapiszIZamknij passes it on only when it is above zero.
    ''' </summary>
    Public dblPodstawa As Double
    ''' <summary>
    ''' The base is written out before the form hides; Hide rather than Close leaves the form and
    ''' its field values in place.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZapiszZamknij.Click
        'zapisanie zmiennych i podstawy
        Call ZapiszIZamknij()
        'schowanie okna
        Me.Hide()
    End Sub
    ''' <summary>
    ''' With a positive base, calls ZerowanieDanych on frmSkładnikiMiesięczne and disables that
    ''' form's twelve month boxes and twelve month checkboxes. It then copies the base into the wage
    ''' label, the benefit label or both, depending on whether the main form reports sick days of
    ''' each kind.
    ''' </summary>
    Function ZapiszIZamknij()
        If dblPodstawa > 0 Then
            ' ZerowanieDanych runs first, so the labels written below are the last values this
            ' method sets.
            Call frmSkładnikiMiesięczne.ZerowanieDanych()
            ' All twelve month boxes and the twelve checkboxes after them are disabled while a
            ' first-month base is used; nothing in this file enables them again.
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Enabled = False
            frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Enabled = False

            frmSkładnikiMiesięczne.chbMiesiąc1.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc2.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc3.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc4.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc5.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc6.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc7.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc8.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc9.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc10.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc11.Enabled = False
            frmSkładnikiMiesięczne.chbMiesiąc12.Enabled = False

            Dim intWynagrodzenie80 As Integer
            Dim intWynagrodzenie100 As Integer
            Dim intZasiłek70 As Integer
            Dim intZasiłek80 As Integer
            Dim intZasiłek100 As Integer
            'wyliczanie okresów chorobowych
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, intWynagrodzenie80)
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, intWynagrodzenie100)
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, intZasiłek70)
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, intZasiłek80)
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, intZasiłek100)
            ' Example: 3 days at 80 percent and 0 at 100 give 3 > 0, so a base of 4500 is written
            ' with the n2 format (two decimals, current culture separators). With no such days the
            ' label gets the literal 0,00.
            If (intWynagrodzenie80 + intWynagrodzenie100) > 0 Then
                frmSkładnikiMiesięczne.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text = dblPodstawa.ToString("n2")
            Else
                frmSkładnikiMiesięczne.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text = "0,00"
            End If
            ' The benefit label is decided separately from the three benefit-day counts, so one
            ' base can fill both labels, one of them, or neither.
            If (intZasiłek70 + intZasiłek80 + intZasiłek100) > 0 Then
                frmSkładnikiMiesięczne.lblPodstawaSumaStałeZasiłekMiesiąc.Text = dblPodstawa.ToString("n2")
            Else
                frmSkładnikiMiesięczne.lblPodstawaSumaStałeZasiłekMiesiąc.Text = "0,00"
            End If
        Else
            ' A zero or negative base clears both labels without touching the month controls or
            ' calling ZerowanieDanych.
            frmSkładnikiMiesięczne.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaSumaStałeZasiłekMiesiąc.Text = "0,00"
        End If
    End Function
    ''' <summary>
    ''' Fills the period labels and looks up the month's day count. It then sets the variant and
    ''' rate from the current controls. When chbOgraniczenie is ticked on the main form, it preloads
    ''' the amount mode with the sum of the three contribution labels.
    ''' </summary>
    Private Sub frmPierwszyMiesiąc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'pobranie roku i miesiąca rozliczeniowego
        lblMiesiąc.Text = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text
        lblRok.Text = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text
        'Przypisanie liczby przepracowanych dni w miesiącu
        Dim intRok As Integer
        ' A year label that does not parse leaves intRok at 0, which matches no Case below and
        ' leaves the day box as it was.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text, intRok)
        Dim intMiesiąc As Integer
        ' The month comes from the first date on frmZwolnienia, not from the period label copied
        ' above; Month returns 1 to 12, which becomes the array index after subtracting 1.
        Integer.TryParse(Month(frmZwolnienia.dtpOd1.Text), intMiesiąc)
        'Przypisanie do tablic ilości dni przepracowanych oraz ubezpieczeń
        Dim intRok2011(11) As Integer
        intRok2011(0) = 20
        intRok2011(1) = 20
        intRok2011(2) = 23
        intRok2011(3) = 20
        intRok2011(4) = 21
        intRok2011(5) = 21
        intRok2011(6) = 21
        intRok2011(7) = 22
        intRok2011(8) = 22
        intRok2011(9) = 21
        intRok2011(10) = 20
        intRok2011(11) = 21
        Dim intRok2012(11) As Integer
        intRok2012(0) = 21
        intRok2012(1) = 21
        intRok2012(2) = 22
        intRok2012(3) = 20
        intRok2012(4) = 21
        intRok2012(5) = 20
        intRok2012(6) = 22
        intRok2012(7) = 22
        intRok2012(8) = 20
        intRok2012(9) = 23
        intRok2012(10) = 21
        intRok2012(11) = 19
        Dim intRok2013(11) As Integer
        intRok2013(0) = 22
        intRok2013(1) = 20
        intRok2013(2) = 21
        intRok2013(3) = 21
        intRok2013(4) = 20
        intRok2013(5) = 20
        intRok2013(6) = 23
        intRok2013(7) = 21
        intRok2013(8) = 21
        intRok2013(9) = 23
        intRok2013(10) = 19
        intRok2013(11) = 20
        Dim intRok2014(11) As Integer
        intRok2014(0) = 21
        intRok2014(1) = 20
        intRok2014(2) = 21
        intRok2014(3) = 21
        intRok2014(4) = 20
        intRok2014(5) = 20
        intRok2014(6) = 23
        intRok2014(7) = 20
        intRok2014(8) = 22
        intRok2014(9) = 23
        intRok2014(10) = 18
        intRok2014(11) = 21
        Dim intRok2015(11) As Integer
        intRok2015(0) = 20
        intRok2015(1) = 20
        intRok2015(2) = 22
        intRok2015(3) = 21
        intRok2015(4) = 20
        intRok2015(5) = 21
        intRok2015(6) = 23
        intRok2015(7) = 20
        intRok2015(8) = 22
        intRok2015(9) = 22
        intRok2015(10) = 20
        intRok2015(11) = 21
        Dim intRok2016(11) As Integer
        intRok2016(0) = 19
        intRok2016(1) = 21
        intRok2016(2) = 22
        intRok2016(3) = 21
        intRok2016(4) = 20
        intRok2016(5) = 22
        intRok2016(6) = 21
        intRok2016(7) = 22
        intRok2016(8) = 22
        intRok2016(9) = 21
        intRok2016(10) = 20
        intRok2016(11) = 21
        Dim intRok2017(11) As Integer
        intRok2017(0) = 21
        intRok2017(1) = 20
        intRok2017(2) = 23
        intRok2017(3) = 19
        intRok2017(4) = 21
        intRok2017(5) = 21
        intRok2017(6) = 21
        intRok2017(7) = 22
        intRok2017(8) = 21
        intRok2017(9) = 22
        intRok2017(10) = 20
        intRok2017(11) = 19
        Dim intRok2018(11) As Integer
        intRok2018(0) = 21
        intRok2018(1) = 20
        intRok2018(2) = 22
        intRok2018(3) = 20
        intRok2018(4) = 20
        intRok2018(5) = 21
        intRok2018(6) = 22
        intRok2018(7) = 22
        intRok2018(8) = 20
        intRok2018(9) = 23
        intRok2018(10) = 21
        intRok2018(11) = 19
        Dim intRok2019(11) As Integer
        intRok2019(0) = 22
        intRok2019(1) = 20
        intRok2019(2) = 21
        intRok2019(3) = 21
        intRok2019(4) = 21
        intRok2019(5) = 19
        intRok2019(6) = 23
        intRok2019(7) = 21
        intRok2019(8) = 21
        intRok2019(9) = 23
        intRok2019(10) = 19
        intRok2019(11) = 20
        'Przypisywanie ilości dni przepracowanych
        Select Case intRok
            Case 2011
                ' The Integer is converted to text implicitly on assignment.
                txtDniDoPrzepracowania.Text = intRok2011(intMiesiąc - 1)
            Case 2012
                txtDniDoPrzepracowania.Text = intRok2012(intMiesiąc - 1)
            Case 2013
                txtDniDoPrzepracowania.Text = intRok2013(intMiesiąc - 1)
            Case 2014
                txtDniDoPrzepracowania.Text = intRok2014(intMiesiąc - 1)
            Case 2015
                txtDniDoPrzepracowania.Text = intRok2015(intMiesiąc - 1)
            Case 2016
                txtDniDoPrzepracowania.Text = intRok2016(intMiesiąc - 1)
            Case 2017
                txtDniDoPrzepracowania.Text = intRok2017(intMiesiąc - 1)
            Case 2018
                txtDniDoPrzepracowania.Text = intRok2018(intMiesiąc - 1)
            Case 2019
                txtDniDoPrzepracowania.Text = intRok2019(intMiesiąc - 1)
        End Select
        ' Parsed again here so the field is set even when the box text did not change and its
        ' TextChanged handler did not fire.
        Integer.TryParse(txtDniDoPrzepracowania.Text, intDniDoPrzepracowania)
        'Przywracanie poprzednich danych
        Wariant()
        ' The Decimal from the NumericUpDown goes straight into the Double field;
        ' nmrProcent_ValueChanged keeps it in step afterwards.
        dblProcent = nmrProcent.Value
        Dim dblEmerytalne As Double
        Dim dblRentowe As Double
        Dim dblChorobowe As Double
        ' Unparseable labels give 0, which still passes the >= 0 test below.
        Double.TryParse(frmKalkulatorWynagrodzeń.lblEmerytalne.Text, dblEmerytalne)
        Double.TryParse(frmKalkulatorWynagrodzeń.lblRentowe.Text, dblRentowe)
        Double.TryParse(frmKalkulatorWynagrodzeń.lblChorobowe.Text, dblChorobowe)
        If frmKalkulatorWynagrodzeń.chbOgraniczenie.Checked = True Then
            ' Checking rdbKwotowo, when it changes the state, fires rdbX_CheckedChanged, which
            ' resets txtKwotaZUS to 0,00. The sum is written afterwards so it survives, and
            ' writing it fires txtKwotaZUS_TextChanged and so WyliczPodstawe. Example: 400.00 +
            ' 150.00 + 50.00 puts 600.00 in the box.
            If dblEmerytalne >= 0 And dblRentowe >= 0 And dblChorobowe >= 0 Then
                rdbKwotowo.Checked = True
                Dim dblŁączne As Double
                dblŁączne = dblChorobowe + dblEmerytalne + dblRentowe
                txtKwotaZUS.Text = dblŁączne.ToString("n2")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps the checked radio button to intWariant: rdbBrak gives 1, rdbProcentowo 2, rdbKwotowo 3.
    ''' The checks are separate Ifs, so with none checked the previous value stays. The load, radio
    ''' and percentage handlers call it before branching on intWariant.
    ''' </summary>
    Function Wariant()
        'Wartości "intWariant" określają sposób "potrącania" składek (jako kwota lub procent oraz od jakiej podstawy
        'intWariant=1 oznacza, że składki nie podlegają potrąceniu, a wyliczenia odbywają się od wynagrodzenia brutto
        'intWariant=2 oznacza, że podstawa składek to wynagrodzenie brutto powiększone o potrącane składki
        'intWariant=3 oznacza, że podstawa świadczenia to wynagrodzenie brutto, z którego zostaną potrącone składki
        If rdbBrak.Checked = True Then
            intWariant = 1
        End If
        If rdbProcentowo.Checked = True Then
            intWariant = 2
        End If
        If rdbKwotowo.Checked = True Then
            intWariant = 3
        End If
    End Function
    ''' <summary>
    ''' Emptying the box fires TextChanged, which exits on empty text, so the stored amount keeps
    ''' its last value until new input is typed or the box is left.
    ''' </summary>
    Private Sub txtWynagrodzenieStałe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieStałe.Click
        txtWynagrodzenieStałe.Text = ""
    End Sub
    ''' <summary>
    ''' Leaving an empty box writes 0,00, which runs TextChanged again and resets the stored amount
    ''' and the base; valid text is reformatted with two decimals.
    ''' </summary>
    Private Sub txtWynagrodzenieStałe_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieStałe.Leave
        If txtWynagrodzenieStałe.Text = "" Then
            txtWynagrodzenieStałe.Text = "0,00"
        ElseIf IsNumeric(txtWynagrodzenieStałe.Text) Then
            Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
            txtWynagrodzenieStałe.Text = dblWynagrodzenieStałe.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' Validates, stores, applies the variant and rebuilds the base on every change of the text, so
    ''' the base follows each keystroke.
    ''' </summary>
    Private Sub txtWynagrodzenieStałe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieStałe.TextChanged
        If txtWynagrodzenieStałe.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(txtWynagrodzenieStałe.Text) Then
            ' Clearing the box after the message re-enters this handler with empty text, which
            ' exits at once.
            MsgBox("Bład danych! Wartość wynagrodzenia musi być liczbą!")
            txtWynagrodzenieStałe.Text = ""
        Else
            Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
            ' Accepted range is 0 to 99,999.99 inclusive.
            If dblWynagrodzenieStałe < 0 Or dblWynagrodzenieStałe > 99999.99 Then
                MsgBox("Bład danych! Wartość wynagrodzenia musi być liczbą z przedziału od 0,00 do 99.999,99 zł.")
                txtWynagrodzenieStałe.Text = ""
            Else
                Select Case intWariant
                    Case 1
                        txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
                    Case 2
                        Dim dblProcentPomocnicza As Double
                        ' Variant 2 takes dblProcent percent off the amount and keeps the reduced
                        ' figure in the field. Example: 5000 / 100 = 50, times 13.71 = 685.50,
                        ' leaving 4314.50 in txtStałe and in the base.
                        dblProcentPomocnicza = dblWynagrodzenieStałe / 100
                        dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                        dblWynagrodzenieStałe = dblWynagrodzenieStałe - dblProcentPomocnicza
                        txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
                    Case 3
                        txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
                End Select
                Call WyliczPodstawe()
                ' A positive fixed wage disables the similar-position box and a zero wage enables
                ' it again; the similar-position handler does the reverse for this box.
                If dblWynagrodzenieStałe > 0 Then
                    txtStanowiskoPodobne.Enabled = False
                Else
                    txtStanowiskoPodobne.Enabled = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Emptying the box runs TextChanged, which exits on empty text, so the stored rate stays until
    ''' new input.
    ''' </summary>
    Private Sub txtStawkaRGodz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStawkaRGodz.Click
        txtStawkaRGodz.Text = ""
    End Sub
    ''' <summary>
    ''' Same rule as the other money boxes: empty becomes 0,00, valid text is shown with two
    ''' decimals.
    ''' </summary>
    Private Sub txtStawkaRGodz_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStawkaRGodz.Leave
        If txtStawkaRGodz.Text = "" Then
            txtStawkaRGodz.Text = "0,00"
        ElseIf IsNumeric(txtStawkaRGodz.Text) Then
            Double.TryParse(txtStawkaRGodz.Text, dblStawkaRGodz)
            txtStawkaRGodz.Text = dblStawkaRGodz.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' Hourly pay is this rate times the stored hour count, so it stays 0 until both boxes hold
    ''' values.
    ''' </summary>
    Private Sub txtStawkaRGodz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStawkaRGodz.TextChanged
        If txtStawkaRGodz.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(txtStawkaRGodz.Text) Then
            MsgBox("Bład danych! Stawka roboczogodzin musi być liczbą!")
            txtStawkaRGodz.Text = ""
        Else
            Double.TryParse(txtStawkaRGodz.Text, dblStawkaRGodz)
            ' Accepted range is 0 to 1000 inclusive.
            If dblStawkaRGodz < 0 Or dblStawkaRGodz > 1000 Then
                MsgBox("Bład danych! Wartość stawki roboczogodziny musi być liczbą z przedziału od 0,00 do 1.000,00 zł.")
                txtStawkaRGodz.Text = ""
            Else
                Select Case intWariant
                    Case 1
                        ' Only variant 1 also fills txtWynagrodzenieRGodz; variants 2 and 3 update
                        ' txtRGodz alone. Example: 30 × 160 hours = 4800.
                        dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                        txtWynagrodzenieRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                        txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                    Case 2
                        ' Example with 13.71 percent: 4800 / 100 = 48, times 13.71 = 658.08,
                        ' leaving 4141.92.
                        dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                        Dim dblProcentPomocnicza As Double
                        dblProcentPomocnicza = dblWynagrodzenieRGodz / 100
                        dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                        dblWynagrodzenieRGodz = dblWynagrodzenieRGodz - dblProcentPomocnicza
                        txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                    Case 3
                        dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                        txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                End Select
                Call WyliczPodstawe()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Emptying the box runs TextChanged, which exits on empty text, so the stored hour count stays
    ''' until new input.
    ''' </summary>
    Private Sub txtIlośćRGodz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIlośćRGodz.Click
        txtIlośćRGodz.Text = ""
    End Sub
    ''' <summary>
    ''' An empty box becomes 0,00, which parses to 0 hours and so resets the hourly pay.
    ''' </summary>
    Private Sub txtIlośćRGodz_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIlośćRGodz.Leave
        If txtIlośćRGodz.Text = "" Then
            txtIlośćRGodz.Text = "0,00"
        ElseIf IsNumeric(txtIlośćRGodz.Text) Then
            Double.TryParse(txtIlośćRGodz.Text, dblIlośćRGodz)
            txtIlośćRGodz.Text = dblIlośćRGodz.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the rate handler with the roles swapped: the hour count is validated and multiplied
    ''' by the stored rate.
    ''' </summary>
    Private Sub txtIlośćRGodz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIlośćRGodz.TextChanged
        If txtIlośćRGodz.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(txtIlośćRGodz.Text) Then
            MsgBox("Bład danych! Ilość roboczogodzin musi być liczbą!")
            txtIlośćRGodz.Text = ""
        Else
            Double.TryParse(txtIlośćRGodz.Text, dblIlośćRGodz)
            ' Accepted range is 0 to 200 hours inclusive.
            If dblIlośćRGodz < 0 Or dblIlośćRGodz > 200 Then
                MsgBox("Bład danych! Ilość roboczogodzin musi być liczbą z przedziału od 0,00 do 200,00 rgodz.")
                txtIlośćRGodz.Text = ""
            Else
                Select Case intWariant
                    Case 1
                        dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                        txtWynagrodzenieRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                        txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                    Case 2
                        dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                        Dim dblProcentPomocnicza As Double
                        dblProcentPomocnicza = dblWynagrodzenieRGodz / 100
                        dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                        dblWynagrodzenieRGodz = dblWynagrodzenieRGodz - dblProcentPomocnicza
                        txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                    Case 3
                        dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                        txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                End Select
                Call WyliczPodstawe()
            End If
        End If
    End Sub
    Private Sub txtDniPrzepracowane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDniPrzepracowane.Click
        txtDniPrzepracowane.Text = ""
    End Sub
    ''' <summary>
    ''' Works on the Integer field; leaving an empty box writes 0,00, and numeric text is shown with
    ''' no decimals (n0).
    ''' </summary>
    Private Sub txtDniPrzepracowane_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDniPrzepracowane.Leave
        If txtDniPrzepracowane.Text = "" Then
            txtDniPrzepracowane.Text = "0,00"
        ElseIf IsNumeric(txtDniPrzepracowane.Text) Then
            Integer.TryParse(txtDniPrzepracowane.Text, intDniPrzepracowane)
            txtDniPrzepracowane.Text = intDniPrzepracowane.ToString("n0")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the variable part by scaling the earned amount from days worked to the month's day
    ''' count.
    ''' </summary>
    Private Sub txtDniPrzepracowane_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDniPrzepracowane.TextChanged
        If txtDniPrzepracowane.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(txtDniPrzepracowane.Text) Then
            MsgBox("Bład danych! Ilość dni przepracowanych musi być liczbą!")
            txtDniPrzepracowane.Text = ""
        Else
            Integer.TryParse(txtDniPrzepracowane.Text, intDniPrzepracowane)
            ' Accepted range is 0 to 31 inclusive.
            If intDniPrzepracowane < 0 Or intDniPrzepracowane > 31 Then
                MsgBox("Bład danych! Ilość dni przepracowanych musi być liczbą z przedziału od 0 do 31.")
                txtDniPrzepracowane.Text = ""
            Else
                Select Case intWariant
                    Case 1
                        ' Zero days cannot be divided by, so the variable part is set to 0
                        ' instead. Example: 3000 earned over 15 days with a month count of 20
                        ' gives 3000 / 15 = 200, times 20 = 4000.
                        If intDniPrzepracowane > 0 Then
                            dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                            dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        Else
                            dblWynagrodzenieZmienne = 0
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        End If
                    Case 2
                        If intDniPrzepracowane > 0 Then
                            ' Variant 2 re-reads the earned amount from its box before the cut,
                            ' because the field may already hold a reduced figure from an earlier
                            ' pass. This applies the cut once to the typed value. Example: 3000
                            ' less 13.71 percent is 2588.70, / 15 × 20 = 3451.60.
                            Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                            Dim dblProcentPomocnicza As Double
                            dblProcentPomocnicza = dblWynagrodzenieUzyskane / 100
                            dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                            dblWynagrodzenieUzyskane = dblWynagrodzenieUzyskane - dblProcentPomocnicza
                            dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                            dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        Else
                            dblWynagrodzenieZmienne = 0
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        End If
                    Case 3
                        If intDniPrzepracowane > 0 Then
                            dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                            dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        Else
                            dblWynagrodzenieZmienne = 0
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        End If
                End Select
                Call WyliczPodstawe()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs whenever the month's day count changes, including when the load handler writes it.
    ''' Unparseable text gives a count of 0, which makes the variable part 0 when days worked is
    ''' positive.
    ''' </summary>
    Private Sub txtDniDoPrzepracowania_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDniDoPrzepracowania.TextChanged
        Integer.TryParse(txtDniDoPrzepracowania.Text, intDniDoPrzepracowania)
        ' Same three branches as the days-worked handler, so both give the same result for the
        ' same inputs.
        Select Case intWariant
            Case 1
                If intDniPrzepracowane > 0 Then
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                Else
                    dblWynagrodzenieZmienne = 0
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
            Case 2
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    Dim dblProcentPomocnicza As Double
                    dblProcentPomocnicza = dblWynagrodzenieUzyskane / 100
                    dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                    dblWynagrodzenieUzyskane = dblWynagrodzenieUzyskane - dblProcentPomocnicza
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                Else
                    dblWynagrodzenieZmienne = 0
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
            Case 3
                If intDniPrzepracowane > 0 Then
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                Else
                    dblWynagrodzenieZmienne = 0
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
        End Select
        Call WyliczPodstawe()
    End Sub
    ''' <summary>
    ''' Emptying the box runs TextChanged, which exits on empty text, so the stored earned amount
    ''' stays until new input.
    ''' </summary>
    Private Sub txtWynagrodzenieUzyskane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieUzyskane.Click
        txtWynagrodzenieUzyskane.Text = ""
    End Sub
    ''' <summary>
    ''' Same normalizing rule as the other money boxes.
    ''' </summary>
    Private Sub txtWynagrodzenieUzyskane_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieUzyskane.Leave
        If txtWynagrodzenieUzyskane.Text = "" Then
            txtWynagrodzenieUzyskane.Text = "0,00"
        ElseIf IsNumeric(txtWynagrodzenieUzyskane.Text) Then
            Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
            txtWynagrodzenieUzyskane.Text = dblWynagrodzenieUzyskane.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' Accepts an earned amount in 0 to 99,999.99 and, when days worked is positive, rebuilds the
    ''' variable part from it.
    ''' </summary>
    Private Sub txtWynagrodzenieUzyskane_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieUzyskane.TextChanged
        If txtWynagrodzenieUzyskane.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(txtWynagrodzenieUzyskane.Text) Then
            MsgBox("Bład danych! Wartość wynagrodzenia musi być liczbą!")
            txtWynagrodzenieUzyskane.Text = ""
        Else
            Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
            If dblWynagrodzenieUzyskane < 0 Or dblWynagrodzenieUzyskane > 99999.99 Then
                MsgBox("Bład danych! Wartość wynagrodzenia musi być liczbą z przedziału od 0,00 do 99.999,99 zł")
                txtWynagrodzenieUzyskane.Text = ""
            Else
                Select Case intWariant
                    Case 1
                        ' With no days worked, the variable part and txtZmienne keep their last
                        ' values here, whereas the days-worked handler sets them to 0.
                        If intDniPrzepracowane > 0 Then
                            dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                            dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        End If
                    Case 2
                        If intDniPrzepracowane > 0 Then
                            ' The field was just parsed from the box, so the cut applies to the
                            ' typed value.
                            Dim dblProcentPomocnicza As Double
                            dblProcentPomocnicza = dblWynagrodzenieUzyskane / 100
                            dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                            dblWynagrodzenieUzyskane = dblWynagrodzenieUzyskane - dblProcentPomocnicza
                            dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                            dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        End If
                    Case 3
                        If intDniPrzepracowane > 0 Then
                            dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                            dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                            txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                        End If
                End Select
                Call WyliczPodstawe()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Emptying the box runs TextChanged, which exits on empty text, leaving the stored amount as
    ''' it was.
    ''' </summary>
    Private Sub txtStanowiskoPodobne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStanowiskoPodobne.Click
        txtStanowiskoPodobne.Text = ""
    End Sub
    ''' <summary>
    ''' An empty box becomes 0,00, which runs TextChanged and unlocks the other inputs again.
    ''' </summary>
    Private Sub txtStanowiskoPodobne_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStanowiskoPodobne.Leave
        If txtStanowiskoPodobne.Text = "" Then
            txtStanowiskoPodobne.Text = "0,00"
        ElseIf IsNumeric(txtStanowiskoPodobne.Text) Then
            Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
            txtStanowiskoPodobne.Text = dblWynagrodzenieStanowisko.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' A positive similar-position wage replaces the other inputs: it locks them and resets every
    ''' box except the fixed wage to 0,00.
    ''' </summary>
    Private Sub txtStanowiskoPodobne_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStanowiskoPodobne.TextChanged
        If txtStanowiskoPodobne.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(txtStanowiskoPodobne.Text) Then
            MsgBox("Bład danych! Wartość wynagrodzenia musi być liczbą!")
            txtStanowiskoPodobne.Text = ""
        Else
            Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
            If dblWynagrodzenieStanowisko < 0 Or dblWynagrodzenieStanowisko > 99999.99 Then
                MsgBox("Bład danych! Wartość wynagrodzenia musi być liczbą z przedziału od 0,00 do 99.999,99 zł")
                txtStanowiskoPodobne.Text = ""
                ' Exits before the lock and variant steps, so WyliczPodstawe is not called for a
                ' rejected value.
                Exit Sub
            Else
                If dblWynagrodzenieStanowisko > 0 Then
                    txtWynagrodzenieStałe.Enabled = False
                    ' Writing 0,00 runs each box's TextChanged handler, which resets hours, rate,
                    ' days or earned amount and recomputes those parts before this handler goes
                    ' on. The fixed wage box is only disabled, and its own handler disables this
                    ' box while it is positive.
                    txtIlośćRGodz.Text = "0,00"
                    txtIlośćRGodz.Enabled = False
                    txtStawkaRGodz.Text = "0,00"
                    txtStawkaRGodz.Enabled = False
                    txtDniPrzepracowane.Text = "0,00"
                    txtDniPrzepracowane.Enabled = False
                    txtWynagrodzenieUzyskane.Text = "0,00"
                    txtWynagrodzenieUzyskane.Enabled = False
                Else
                    ' A zero value unlocks the boxes and also resets the four boxes to 0,00,
                    ' clearing their parts.
                    txtWynagrodzenieStałe.Enabled = True
                    txtIlośćRGodz.Text = "0,00"
                    txtIlośćRGodz.Enabled = True
                    txtStawkaRGodz.Text = "0,00"
                    txtStawkaRGodz.Enabled = True
                    txtDniPrzepracowane.Text = "0,00"
                    txtDniPrzepracowane.Enabled = True
                    txtWynagrodzenieUzyskane.Text = "0,00"
                    txtWynagrodzenieUzyskane.Enabled = True
                End If
            End If
            ' Applied after the lock step, so the base summed below already includes the parts
            ' reset above.
            Select Case intWariant
                Case 1
                    txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
                Case 2
                    Dim dblProcentPomocnicza As Double
                    dblProcentPomocnicza = dblWynagrodzenieStanowisko / 100
                    dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                    dblWynagrodzenieStanowisko = dblWynagrodzenieStanowisko - dblProcentPomocnicza
                    txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
                Case 3
                    txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
            End Select
            Call WyliczPodstawe()
        End If
    End Sub
    ''' <summary>
    ''' Adds the four components into dblPodstawa and shows the result in txtPodstawa. For variants
    ''' below 3, including 0, the sum is the base. For variant 3 it subtracts the smaller of the
    ''' amount in txtKwotaZUS and 13.71 percent of the sum. A result of zero or less shows as 0,00
    ''' while the field keeps the computed value. Example: a sum of 5000 gives a limit of 685.50; an
    ''' amount of 500 leaves 4500, 800 leaves 4314.50, and an empty box counts as 0.
    ''' </summary>
    Function WyliczPodstawe()
        Dim dblZUS As Double
        Dim dblPomocnicza As Double
        If intWariant < 3 Then
            dblPodstawa = dblWynagrodzenieStałe + dblWynagrodzenieRGodz + dblWynagrodzenieZmienne + dblWynagrodzenieStanowisko
            txtPodstawa.Text = dblPodstawa.ToString("n2")
        Else
            dblPodstawa = dblWynagrodzenieStałe + dblWynagrodzenieRGodz + dblWynagrodzenieZmienne + dblWynagrodzenieStanowisko
            dblPomocnicza = dblPodstawa / 100
            dblPomocnicza = dblPomocnicza * 13.71
            Double.TryParse(txtKwotaZUS.Text, dblZUS)
            ' Equal amounts take the Else branch, with the same result.
            If dblZUS < dblPomocnicza Then
                dblPodstawa = dblPodstawa - dblZUS
            Else
                dblPodstawa = dblPodstawa - dblPomocnicza
            End If
            If dblPodstawa > 0 Then
                txtPodstawa.Text = dblPodstawa.ToString("n2")
            Else
                txtPodstawa.Text = "0,00"
            End If
        End If
    End Function
    ''' <summary>
    ''' Handles all three radio buttons, so it can run more than once on a single switch. Each run
    ''' rebuilds every component from the boxes and the stored rate and hours, so the last run
    ''' reflects the final state.
    ''' </summary>
    Private Sub rdbX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbKwotowo.CheckedChanged, rdbProcentowo.CheckedChanged, rdbBrak.CheckedChanged
        If rdbProcentowo.Checked Then
            nmrProcent.Enabled = True
            ' Changing the value fires nmrProcent_ValueChanged, which recomputes all parts with
            ' the new rate before this handler does so again.
            nmrProcent.Value = 13.71D
        Else
            nmrProcent.Enabled = False
            nmrProcent.Value = 0
        End If
        If rdbKwotowo.Checked Then
            txtKwotaZUS.Enabled = True
            ' Both branches reset the amount to 0,00, which fires txtKwotaZUS_TextChanged and so
            ' WyliczPodstawe; the load handler writes its own sum after this.
            txtKwotaZUS.Text = "0,00"
        Else
            txtKwotaZUS.Enabled = False
            txtKwotaZUS.Text = "0,00"
        End If

        ' The variant must be updated before the Select Case blocks below read it.
        Call Wariant()
        Select Case intWariant
            Case 1
                ' Re-read from the box because in variant 2 the field holds a reduced value;
                ' starting from the text keeps the cut from being applied twice.
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
            Case 2
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                Dim dblProcentPomocnicza As Double
                dblProcentPomocnicza = dblWynagrodzenieStałe / 100
                dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                dblWynagrodzenieStałe = dblWynagrodzenieStałe - dblProcentPomocnicza
                txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
            Case 3
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
        End Select
        Select Case intWariant
            Case 1
                ' Rebuilt from the raw rate and hours, which are never reduced.
                dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                txtWynagrodzenieRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
            Case 2
                dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                Dim dblProcentPomocnicza As Double
                dblProcentPomocnicza = dblWynagrodzenieRGodz / 100
                dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                dblWynagrodzenieRGodz = dblWynagrodzenieRGodz - dblProcentPomocnicza
                txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
            Case 3
                dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
        End Select
        Select Case intWariant
            Case 1
                ' The variable part is only rebuilt when days worked is positive; otherwise it
                ' keeps its current value.
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
            Case 2
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    Dim dblProcentPomocnicza As Double
                    dblProcentPomocnicza = dblWynagrodzenieUzyskane / 100
                    dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                    dblWynagrodzenieUzyskane = dblWynagrodzenieUzyskane - dblProcentPomocnicza
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
            Case 3
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
        End Select
        ' The similar-position wage is re-read from its box and cut in variant 2 in the same way
        ' as the fixed wage.
        Select Case intWariant
            Case 1
                Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
                txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
            Case 2
                Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
                Dim dblProcentPomocnicza As Double
                dblProcentPomocnicza = dblWynagrodzenieStanowisko / 100
                dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                dblWynagrodzenieStanowisko = dblWynagrodzenieStanowisko - dblProcentPomocnicza
                txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
            Case 3
                Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
                txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
        End Select
        ' Sums the base once all four parts follow the new variant.
        Call WyliczPodstawe()
    End Sub
    ''' <summary>
    ''' Emptying the amount fires TextChanged, and WyliczPodstawe then reads the empty box as 0, so
    ''' no amount is deducted.
    ''' </summary>
    Private Sub txtKwotaZUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKwotaZUS.Click
        txtKwotaZUS.Text = ""
    End Sub
    ''' <summary>
    ''' Reformats valid text and stores it in dblUbezpieczenieOdliczane; WyliczPodstawe reads the
    ''' box text, not this field.
    ''' </summary>
    Private Sub txtKwotaZUS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKwotaZUS.Leave
        If txtKwotaZUS.Text = "" Then
            txtKwotaZUS.Text = "0,00"
        ElseIf IsNumeric(txtKwotaZUS.Text) Then
            Double.TryParse(txtKwotaZUS.Text, dblUbezpieczenieOdliczane)
            txtKwotaZUS.Text = dblUbezpieczenieOdliczane.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' Every edit recomputes the base, including the 0,00 written by the radio handler and the sum
    ''' written on load.
    ''' </summary>
    Private Sub txtKwotaZUS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKwotaZUS.TextChanged
        WyliczPodstawe()
    End Sub
    ''' <summary>
    ''' Keeps dblProcent in step with the control and rebuilds all four parts the same way the radio
    ''' handler does; the Decimal value passes through an implicit string conversion before parsing.
    ''' </summary>
    Private Sub nmrProcent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmrProcent.ValueChanged
        Double.TryParse(nmrProcent.Value, dblProcent)
        ' Wariant is refreshed here because this handler can fire from rdbX_CheckedChanged before
        ' that handler calls it.
        Call Wariant()
        Select Case intWariant
            Case 1
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
            Case 2
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                Dim dblProcentPomocnicza As Double
                dblProcentPomocnicza = dblWynagrodzenieStałe / 100
                dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                dblWynagrodzenieStałe = dblWynagrodzenieStałe - dblProcentPomocnicza
                txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
            Case 3
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                txtStałe.Text = dblWynagrodzenieStałe.ToString("n2")
        End Select
        Select Case intWariant
            Case 1
                dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                txtWynagrodzenieRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
                txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
            Case 2
                dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                Dim dblProcentPomocnicza As Double
                dblProcentPomocnicza = dblWynagrodzenieRGodz / 100
                dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                dblWynagrodzenieRGodz = dblWynagrodzenieRGodz - dblProcentPomocnicza
                txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
            Case 3
                dblWynagrodzenieRGodz = dblStawkaRGodz * dblIlośćRGodz
                txtRGodz.Text = dblWynagrodzenieRGodz.ToString("n2")
        End Select
        Select Case intWariant
            Case 1
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
            Case 2
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    Dim dblProcentPomocnicza As Double
                    dblProcentPomocnicza = dblWynagrodzenieUzyskane / 100
                    dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                    dblWynagrodzenieUzyskane = dblWynagrodzenieUzyskane - dblProcentPomocnicza
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
            Case 3
                If intDniPrzepracowane > 0 Then
                    Double.TryParse(txtWynagrodzenieUzyskane.Text, dblWynagrodzenieUzyskane)
                    dblWynagrodzenieZmienne = dblWynagrodzenieUzyskane / intDniPrzepracowane
                    dblWynagrodzenieZmienne = dblWynagrodzenieZmienne * intDniDoPrzepracowania
                    txtZmienne.Text = dblWynagrodzenieZmienne.ToString("n2")
                End If
        End Select
        Select Case intWariant
            Case 1
                Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
                txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
            Case 2
                Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
                Dim dblProcentPomocnicza As Double
                dblProcentPomocnicza = dblWynagrodzenieStanowisko / 100
                dblProcentPomocnicza = dblProcentPomocnicza * dblProcent
                dblWynagrodzenieStanowisko = dblWynagrodzenieStanowisko - dblProcentPomocnicza
                txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
            Case 3
                Double.TryParse(txtStanowiskoPodobne.Text, dblWynagrodzenieStanowisko)
                txtStanowisko.Text = dblWynagrodzenieStanowisko.ToString("n2")
        End Select
        ' Recomputes the base once all parts use the new percentage.
        Call WyliczPodstawe()
    End Sub
End Class
