' Switches this form between two layouts, driven by state read from frmKalkulatorWynagrodzeń, and
' writes summed and averaged pay figures back to that form. AktywacjaPrzycisku picks one of two
' layouts. AktywacjaPrzyciskuAktywny locks the twelve month rows and the fill buttons here and on
' frmSkładnikiZmienne. AktywacjaPrzyciskuNieaktywny zeroes and re-saves frmPierwszyMiesiąc, then
' unlocks the month rows that have a label. Saving runs btnZapiszZamknij_Click, a red-text check,
' then ZapiszIZamknij, which fills the shared fields dblPodstawaWynagrodzenie and
' dblPodstawaZasiłek and the main form's labels. SumowanieDlaFrmZwolnienia repeats that arithmetic
' without hiding the form, and the Click handlers empty whichever box was clicked.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    '*****************************************************************
    '**************************** Procedury  *************************
    '*****************************************************************

    '*****************************************************************
    '******** Aktywacja Przycisku Wprowadzania Pracownika  ***********
    '*****************************************************************
    Function AktywacjaPrzycisku()

        ' When the main form's chbMiesiącZatrudnienia is ticked, the hire date and period labels
        ' are not read at all. The new-hire button is disabled and the unlocked layout from
        ' AktywacjaPrzyciskuNieaktywny is applied, which also resets the inputs of
        ' frmPierwszyMiesiąc.
        If frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True Then
            btnNowozatrudniony.Enabled = False
            AktywacjaPrzyciskuNieaktywny()
        Else
            Dim miesZatrudnienia As Integer
            Dim rok As Integer
            Dim okrRozlRok As Integer
            Dim strMiesiącOkresu As String
            Dim miesOkrRoz As Integer

            ' Month and year come from the hire date picker through Month and Year. The period
            ' year label's text is converted to Integer implicitly, so a label holding empty or
            ' non-numeric text raises an InvalidCastException here, before any layout is chosen.
            miesZatrudnienia = Month(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
            rok = Year(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
            okrRozlRok = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text
            strMiesiącOkresu = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text

            ' Turns the Polish month name shown on the main form into a number from 1 to 12; for
            ' example, "październik" gives 10. Text matching none of the twelve names, such as an
            ' empty label, leaves miesOkrRoz at its default of 0.
            Select Case strMiesiącOkresu
                Case "styczeń"
                    miesOkrRoz = 1
                Case "luty"
                    miesOkrRoz = 2
                Case "marzec"
                    miesOkrRoz = 3
                Case "kwiecień"
                    miesOkrRoz = 4
                Case "maj"
                    miesOkrRoz = 5
                Case "czerwiec"
                    miesOkrRoz = 6
                Case "lipiec"
                    miesOkrRoz = 7
                Case "sierpień"
                    miesOkrRoz = 8
                Case "wrzesień"
                    miesOkrRoz = 9
                Case "październik"
                    miesOkrRoz = 10
                Case "listopad"
                    miesOkrRoz = 11
                Case "grudzień"
                    miesOkrRoz = 12
            End Select

            ' Within this branch the layout depends solely on whether
            ' lblPracownikNowoZatrudnionyText on the main form is visible. Visible selects the
            ' locked layout with the new-hire button enabled; hidden selects the unlocked layout.
            If frmKalkulatorWynagrodzeń.lblPracownikNowoZatrudnionyText.Visible = True Then
                AktywacjaPrzyciskuAktywny()
            Else
                AktywacjaPrzyciskuNieaktywny()
            End If

        End If
    End Function
    '*****************************************************************
    '*** Aktywacja Przycisku Zapisywania lub Wypełniania Przycisków 
    '**************** w Wariancie "Nie Nowozatrudniony" **************

    Function AktywacjaPrzyciskuAktywny()
        ' This locked layout is the reverse of AktywacjaPrzyciskuNieaktywny. ZerowanieDanych runs
        ' before any control is disabled, then every day-count box and checkbox for months 1 to 12
        ' is disabled, whether or not its month label has text. Disabled controls raise no Click
        ' events, so the clearing handlers at the bottom of this file cannot fire for these boxes
        ' while this layout is active.
        btnNowozatrudniony.Enabled = True
        ZerowanieDanych()
        txtPrzepracowałMiesiąc1.Enabled = False
        txtPrzepracowałMiesiąc2.Enabled = False
        txtPrzepracowałMiesiąc3.Enabled = False
        txtPrzepracowałMiesiąc4.Enabled = False
        txtPrzepracowałMiesiąc5.Enabled = False
        txtPrzepracowałMiesiąc6.Enabled = False
        txtPrzepracowałMiesiąc7.Enabled = False
        txtPrzepracowałMiesiąc8.Enabled = False
        txtPrzepracowałMiesiąc9.Enabled = False
        txtPrzepracowałMiesiąc10.Enabled = False
        txtPrzepracowałMiesiąc11.Enabled = False
        txtPrzepracowałMiesiąc12.Enabled = False

        chbMiesiąc1.Enabled = False
        chbMiesiąc2.Enabled = False
        chbMiesiąc3.Enabled = False
        chbMiesiąc4.Enabled = False
        chbMiesiąc5.Enabled = False
        chbMiesiąc6.Enabled = False
        chbMiesiąc7.Enabled = False
        chbMiesiąc8.Enabled = False
        chbMiesiąc9.Enabled = False
        chbMiesiąc10.Enabled = False
        chbMiesiąc11.Enabled = False
        chbMiesiąc12.Enabled = False

        ' The fill buttons here and on frmSkładnikiZmienne are disabled together in this method
        ' and re-enabled together in AktywacjaPrzyciskuNieaktywny. This keeps the two forms in
        ' step with whichever layout was applied last.
        btnWypełnijDni.Enabled = False
        btnWypełnijKwoty.Enabled = False

        frmSkładnikiZmienne.btnWypełnijZmniejszane.Enabled = False
        frmSkładnikiZmienne.btnWypełnijFaktyczne.Enabled = False

    End Function

    '*****************************************************************
    '*** Ustawienie wyglądu form-y po wpisaniu kadr pierwszego miesiąca
    '******************** pracownika ***************************
    Function AktywacjaPrzyciskuNieaktywny()
        btnNowozatrudniony.Enabled = False
        ' Every input on frmPierwszyMiesiąc is set to "0,00", written with a comma separator, and
        ' rdbProcentowo is selected. WyliczPodstawe and that form's ZapiszIZamknij run only after
        ' these assignments, so they see the zeroed inputs. Keep this order, because
        ' ZapiszIZamknij in this file later reads frmPierwszyMiesiąc.dblPodstawa to decide its
        ' divisor.
        frmPierwszyMiesiąc.txtWynagrodzenieStałe.Text = "0,00"
        frmPierwszyMiesiąc.txtStawkaRGodz.Text = "0,00"
        frmPierwszyMiesiąc.txtIlośćRGodz.Text = "0,00"
        frmPierwszyMiesiąc.txtDniPrzepracowane.Text = "0,00"
        frmPierwszyMiesiąc.txtWynagrodzenieUzyskane.Text = "0,00"
        frmPierwszyMiesiąc.txtStanowiskoPodobne.Text = "0,00"
        frmPierwszyMiesiąc.rdbProcentowo.Checked = True
        frmPierwszyMiesiąc.WyliczPodstawe()
        frmPierwszyMiesiąc.ZapiszIZamknij()

        ' A month row is unlocked only when its label holds text. Rows with an empty label are
        ' left untouched, so they stay disabled if AktywacjaPrzyciskuAktywny ran earlier. For
        ' example, labels filled for months 1 to 9 and empty for 10 to 12 unlock exactly nine
        ' rows.
        If lblMiesiąc1.Text <> "" Then
            chbMiesiąc1.Enabled = True
            txtPrzepracowałMiesiąc1.Enabled = True
        End If
        If lblMiesiąc2.Text <> "" Then
            chbMiesiąc2.Enabled = True
            txtPrzepracowałMiesiąc2.Enabled = True
        End If
        If lblMiesiąc3.Text <> "" Then
            chbMiesiąc3.Enabled = True
            txtPrzepracowałMiesiąc3.Enabled = True
        End If
        If lblMiesiąc4.Text <> "" Then
            chbMiesiąc4.Enabled = True
            txtPrzepracowałMiesiąc4.Enabled = True
        End If
        If lblMiesiąc5.Text <> "" Then
            chbMiesiąc5.Enabled = True
            txtPrzepracowałMiesiąc5.Enabled = True
        End If
        If lblMiesiąc6.Text <> "" Then
            chbMiesiąc6.Enabled = True
            txtPrzepracowałMiesiąc6.Enabled = True
        End If
        If lblMiesiąc7.Text <> "" Then
            chbMiesiąc7.Enabled = True
            txtPrzepracowałMiesiąc7.Enabled = True
        End If
        If lblMiesiąc8.Text <> "" Then
            chbMiesiąc8.Enabled = True
            txtPrzepracowałMiesiąc8.Enabled = True
        End If
        If lblMiesiąc9.Text <> "" Then
            chbMiesiąc9.Enabled = True
            txtPrzepracowałMiesiąc9.Enabled = True
        End If
        If lblMiesiąc10.Text <> "" Then
            chbMiesiąc10.Enabled = True
            txtPrzepracowałMiesiąc10.Enabled = True
        End If
        If lblMiesiąc11.Text <> "" Then
            chbMiesiąc11.Enabled = True
            txtPrzepracowałMiesiąc11.Enabled = True
        End If
        If lblMiesiąc12.Text <> "" Then
            chbMiesiąc12.Enabled = True
            txtPrzepracowałMiesiąc12.Enabled = True
        End If

        ' These four buttons are re-enabled even when no month label has text, so the fill actions
        ' become available while every month row is still disabled.
        btnWypełnijDni.Enabled = True
        btnWypełnijKwoty.Enabled = True

        frmSkładnikiZmienne.btnWypełnijZmniejszane.Enabled = True
        frmSkładnikiZmienne.btnWypełnijFaktyczne.Enabled = True

    End Function

    '*****************************************************************
    '*** Zamiana miesiąca z cyfr na słowna ***************************
    '*****************************************************************

    Function ZamianaMiesiąca()

        ' Converts intMiesiąc to the Polish name in strMiesiącSłownie, using exactly the spellings
        ' that AktywacjaPrzycisku matches, so a name produced here maps back to the same number
        ' there; for example, 9 gives "wrzesień". A value outside 1 to 12 leaves strMiesiącSłownie
        ' holding whatever it held before.
        Select Case intMiesiąc
            Case 1
                strMiesiącSłownie = "styczeń"
            Case 2
                strMiesiącSłownie = "luty"
            Case 3
                strMiesiącSłownie = "marzec"
            Case 4
                strMiesiącSłownie = "kwiecień"
            Case 5
                strMiesiącSłownie = "maj"
            Case 6
                strMiesiącSłownie = "czerwiec"
            Case 7
                strMiesiącSłownie = "lipiec"
            Case 8
                strMiesiącSłownie = "sierpień"
            Case 9
                strMiesiącSłownie = "wrzesień"
            Case 10
                strMiesiącSłownie = "październik"
            Case 11
                strMiesiącSłownie = "listopad"
            Case 12
                strMiesiącSłownie = "grudzień"
        End Select
    End Function

    '*****************************************************************

    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click

        ' Validation scans only the GroupBoxes placed directly on the form and looks two levels
        ' inside each one, at the children of its children. A TextBox sitting directly in a
        ' GroupBox is not examined, and neither is a GroupBox nested in another container. The
        ' type tests compare GetType with Is, so they match those exact types and not subclasses.
        For Each Myctrl As Control In Me.Controls

            If Myctrl.[GetType]() Is GetType(System.Windows.Forms.GroupBox) Then

                For Each FrmChildControl As Control In Myctrl.Controls

                    For Each FrmChildControlofChild As Control In FrmChildControl.Controls

                        If FrmChildControlofChild.[GetType]() Is GetType(System.Windows.Forms.TextBox) Then

                            ' Red ForeColor marks a month whose day counts do not add up. The
                            ' first red box found shows the message and leaves the sub, so nothing
                            ' is saved and the form stays open for correction.
                            If DirectCast(FrmChildControlofChild, TextBox).ForeColor = Color.Red Then

                                MsgBox("Nieprawidłowe dane ilości dni pracy!" _
                                           & vbNewLine & vbNewLine _
                                           & "W niektórych miesiącach ilość dni przepracowanych przez pracownika " _
                                           & "i dni nieobecności nie zgadza się z ilością dni przypadających do przepracowania. " _
                                           & "Popraw błędne dane oznaczone czerwonym kolorem i ponownie kliknij 'Zapisz i zamknij'.")
                                Exit Sub
                            End If
                        End If
                    Next
                Next
            End If
        Next

        ' This point is reached only when no examined TextBox is red. The totals are pushed to the
        ' main form before this form is hidden.
        ZapiszIZamknij()
        Me.Hide()
    End Sub

    '*****************************************************************
    '*** Doliczanie wynagrodzeń z form-y Zmiennych i Stałych do roku*
    '*****************************************************************

    Function ZapiszIZamknij()
        ' The form is hidden at the start, so any caller of this function removes this window from
        ' view, not only the save button.
        Me.Visible = False
        Dim dblStałe As Double
        Dim dblStałeZasiłek As Double
        Dim dblZmienneWynagrodzenie As Double
        Dim dblZmienneZasiłek As Double


        ' Each TryParse uses the current culture and sets its target to 0 when the label text
        ' cannot be parsed. An empty or malformed sum label therefore counts as zero instead of
        ' stopping the save. For example, a fixed sum of 4000 and a variable sum of 500 give a
        ' total of 4500.
        Double.TryParse(lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text, dblStałe)
        Double.TryParse(frmSkładnikiZmienne.lblSumaZmienneWynagrodzenie.Text, dblZmienneWynagrodzenie)
        dblPodstawaWynagrodzenie = dblStałe + dblZmienneWynagrodzenie
        frmKalkulatorWynagrodzeń.lblSumaWynagrodzenieStałychZmiennych.Text = dblPodstawaWynagrodzenie.ToString("n2")

        Dim intPodstawaMieś As Integer
        Dim intPodstawaMiześ As Integer

        ' The divisor comes from this form's lblIlośćMiesięcyDoŚredniej, but any positive
        ' frmPierwszyMiesiąc.dblPodstawa replaces it with 1. For example, a total of 9000 with the
        ' label at 3 gives 3000.00, while the same total with a positive dblPodstawa stays
        ' 9000.00.
        Integer.TryParse(lblIlośćMiesięcyDoŚredniej.Text, intPodstawaMieś)
        If frmPierwszyMiesiąc.dblPodstawa > 0 Then intPodstawaMieś = 1
        ' The main form's count label shows the divisor only when the total is positive; a zero or
        ' negative total shows "0" even when the divisor is not zero. The Integer is converted to
        ' text implicitly on assignment.
        If dblPodstawaWynagrodzenie > 0 Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text = intPodstawaMieś
        Else
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text = "0"
        End If
        ' A zero divisor, including one from an unparseable count label, sets the base to 0
        ' without dividing. Double division by zero would otherwise give Infinity or NaN on the
        ' main form.
        If intPodstawaMieś = 0 Then
            dblPodstawaWynagrodzenie = 0
        Else
            ' Format rounds the quotient to two decimals as a string, which is then converted back
            ' to Double implicitly. For example, 10000 divided by 3 becomes 3333.33.
            dblPodstawaWynagrodzenie = Format(dblPodstawaWynagrodzenie / intPodstawaMieś, "0.00")
        End If
        frmKalkulatorWynagrodzeń.lblPodstawaWynagrodzenie.Text = dblPodstawaWynagrodzenie.ToString("n2")

        ' The same steps are repeated for the Zasiłek sums, using the same count label and the
        ' same dblPodstawa override. Both bases are therefore always divided by the same number.
        Double.TryParse(lblPodstawaSumaStałeZasiłekMiesiąc.Text, dblStałeZasiłek)
        Double.TryParse(frmSkładnikiZmienne.lblSumaZmienneZasiłek.Text, dblZmienneZasiłek)
        dblPodstawaZasiłek = dblStałeZasiłek + dblZmienneZasiłek
        frmKalkulatorWynagrodzeń.lblSumaZasiłekStałychZmiennych.Text = dblPodstawaZasiłek.ToString("n2")

        Integer.TryParse(lblIlośćMiesięcyDoŚredniej.Text, intPodstawaMiześ)
        If frmPierwszyMiesiąc.dblPodstawa > 0 Then intPodstawaMiześ = 1
        If dblPodstawaZasiłek > 0 Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejZasiłek.Text = intPodstawaMiześ
        Else
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejZasiłek.Text = "0"
        End If
        If intPodstawaMiześ = 0 Then
            dblPodstawaZasiłek = 0
        Else
            dblPodstawaZasiłek = Format(dblPodstawaZasiłek / intPodstawaMiześ, "0.00")
        End If
        frmKalkulatorWynagrodzeń.lblPodstawaZasiłek.Text = dblPodstawaZasiłek.ToString("n2")

        ' The main form's button caption switches to the edit wording as soon as either averaged
        ' base is positive. It switches back to the entry wording when both are zero or less.
        If dblPodstawaWynagrodzenie > 0 Or dblPodstawaZasiłek > 0 Then
            frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.Text = "Edytuj dane składników miesięcznych"
        Else
            frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.Text = "Wprowadź dane składników miesięcznych"
        End If


    End Function

    ''' <summary>
    ''' Computes the same sums and averages as ZapiszIZamknij, with three differences. The form
    ''' stays visible. The dblPodstawa override is absent, so the count label is always the divisor.
    ''' When a total is zero, the main form's count labels keep their previous text instead of being
    ''' set to "0". The main form's button caption is not touched here.
    ''' </summary>
    Function SumowanieDlaFrmZwolnienia()
        Dim dblStałe As Double
        Dim dblStałeZasiłek As Double
        Dim dblZmienneWynagrodzenie As Double
        Dim dblZmienneZasiłek As Double


        Double.TryParse(lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text, dblStałe)
        Double.TryParse(frmSkładnikiZmienne.lblSumaZmienneWynagrodzenie.Text, dblZmienneWynagrodzenie)
        dblPodstawaWynagrodzenie = dblStałe + dblZmienneWynagrodzenie
        frmKalkulatorWynagrodzeń.lblSumaWynagrodzenieStałychZmiennych.Text = dblPodstawaWynagrodzenie.ToString("n2")

        Dim intPodstawaMieś As Integer
        Dim intPodstawaMiześ As Integer

        ' For example, a total of 9000 with the count at 3 gives 3000.00 here even when
        ' frmPierwszyMiesiąc.dblPodstawa is positive; ZapiszIZamknij would give 9000.00 for the
        ' same inputs.
        Integer.TryParse(lblIlośćMiesięcyDoŚredniej.Text, intPodstawaMieś)

        If dblPodstawaWynagrodzenie > 0 Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text = intPodstawaMieś
        End If
        If intPodstawaMieś = 0 Then
            dblPodstawaWynagrodzenie = 0
        Else
            dblPodstawaWynagrodzenie = Format(dblPodstawaWynagrodzenie / intPodstawaMieś, "0.00")
        End If
        frmKalkulatorWynagrodzeń.lblPodstawaWynagrodzenie.Text = dblPodstawaWynagrodzenie.ToString("n2")

        Double.TryParse(lblPodstawaSumaStałeZasiłekMiesiąc.Text, dblStałeZasiłek)
        Double.TryParse(frmSkładnikiZmienne.lblSumaZmienneZasiłek.Text, dblZmienneZasiłek)
        dblPodstawaZasiłek = dblStałeZasiłek + dblZmienneZasiłek
        frmKalkulatorWynagrodzeń.lblSumaZasiłekStałychZmiennych.Text = dblPodstawaZasiłek.ToString("n2")

        Integer.TryParse(lblIlośćMiesięcyDoŚredniej.Text, intPodstawaMiześ)

        If dblPodstawaZasiłek > 0 Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejZasiłek.Text = intPodstawaMiześ
        End If
        If intPodstawaMiześ = 0 Then
            dblPodstawaZasiłek = 0
        Else
            dblPodstawaZasiłek = Format(dblPodstawaZasiłek / intPodstawaMiześ, "0.00")
        End If
        frmKalkulatorWynagrodzeń.lblPodstawaZasiłek.Text = dblPodstawaZasiłek.ToString("n2")

    End Function

    '*****************************************************************
    '******************* OKIENKO WYWOŁANE BUTTONEM *******************
    '*****************************************************************
    Private Sub btnZmieńDniPracy_Click(sender As Object, e As EventArgs) Handles btnZmieńDniPracy.Click

        ' ZmianaDanych on frmZmianaDniPracy runs before Show. Show is modeless, so
        ' btnPrzywróćDomyślne is enabled immediately, before anything is changed in that window.
        frmZmianaDniPracy.ZmianaDanych()
        frmZmianaDniPracy.Show()
        btnPrzywróćDomyślne.Enabled = True

    End Sub
    '*****************************************************************

    Private Sub txtChoroba1_Click(sender As Object, e As EventArgs) Handles txtChoroba1.Click
        ' Each of these handlers empties its own box on every click, so clicking inside a filled
        ' box erases its value, including one just typed. They fire only while the box is enabled.
        txtChoroba1.Text = ""
    End Sub

    Private Sub txtMacierzyński1_Click(sender As Object, e As EventArgs) Handles txtMacierzyński1.Click
        txtMacierzyński1.Text = ""
    End Sub

    Private Sub txtBezpłatny1_Click(sender As Object, e As EventArgs) Handles txtBezpłatny1.Click
        txtBezpłatny1.Text = ""
    End Sub

    Private Sub txtOpieka1_Click(sender As Object, e As EventArgs) Handles txtOpieka1.Click
        txtOpieka1.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona1_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona1.Click
        txtNieusprawiedliwiona1.Text = ""
    End Sub

    ''' <summary>
    ''' The PrzepracowałMiesiąc boxes are the ones the layout functions above enable and disable, so
    ''' in the locked layout these handlers never run.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc1_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc1.Click
        txtPrzepracowałMiesiąc1.Text = ""
    End Sub

    Private Sub txtChoroba2_Click(sender As Object, e As EventArgs) Handles txtChoroba2.Click
        txtChoroba2.Text = ""
    End Sub

    Private Sub txtMacierzyński2_Click(sender As Object, e As EventArgs) Handles txtMacierzyński2.Click
        txtMacierzyński2.Text = ""
    End Sub

    Private Sub txtBezpłatny2_Click(sender As Object, e As EventArgs) Handles txtBezpłatny2.Click
        txtBezpłatny2.Text = ""
    End Sub

    Private Sub txtOpieka2_Click(sender As Object, e As EventArgs) Handles txtOpieka2.Click
        txtOpieka2.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona2_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona2.Click
        txtNieusprawiedliwiona2.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc2_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc2.Click
        txtPrzepracowałMiesiąc2.Text = ""
    End Sub

    Private Sub txtChoroba3_Click(sender As Object, e As EventArgs) Handles txtChoroba3.Click
        txtChoroba3.Text = ""
    End Sub

    Private Sub txtMacierzyński3_Click(sender As Object, e As EventArgs) Handles txtMacierzyński3.Click
        txtMacierzyński3.Text = ""
    End Sub

    Private Sub txtBezpłatny3_Click(sender As Object, e As EventArgs) Handles txtBezpłatny3.Click
        txtBezpłatny3.Text = ""
    End Sub

    Private Sub txtOpieka3_Click(sender As Object, e As EventArgs) Handles txtOpieka3.Click
        txtOpieka3.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona3_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona3.Click
        txtNieusprawiedliwiona3.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc3_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc3.Click
        txtPrzepracowałMiesiąc3.Text = ""
    End Sub

    Private Sub txtChoroba4_Click(sender As Object, e As EventArgs) Handles txtChoroba4.Click
        txtChoroba4.Text = ""
    End Sub

    Private Sub txtMacierzyński4_Click(sender As Object, e As EventArgs) Handles txtMacierzyński4.Click
        txtMacierzyński4.Text = ""
    End Sub

    Private Sub txtBezpłatny4_Click(sender As Object, e As EventArgs) Handles txtBezpłatny4.Click
        txtBezpłatny4.Text = ""
    End Sub

    Private Sub txtOpieka4_Click(sender As Object, e As EventArgs) Handles txtOpieka4.Click
        txtOpieka4.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona4_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona4.Click
        txtNieusprawiedliwiona4.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc4_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc4.Click
        txtPrzepracowałMiesiąc4.Text = ""
    End Sub

    Private Sub txtChoroba5_Click(sender As Object, e As EventArgs) Handles txtChoroba5.Click
        txtChoroba5.Text = ""
    End Sub

    Private Sub txtMacierzyński5_Click(sender As Object, e As EventArgs) Handles txtMacierzyński5.Click
        txtMacierzyński5.Text = ""
    End Sub

    Private Sub txtBezpłatny5_Click(sender As Object, e As EventArgs) Handles txtBezpłatny5.Click
        txtBezpłatny5.Text = ""
    End Sub

    Private Sub txtOpieka5_Click(sender As Object, e As EventArgs) Handles txtOpieka5.Click
        txtOpieka5.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona5_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona5.Click
        txtNieusprawiedliwiona5.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc5_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc5.Click
        txtPrzepracowałMiesiąc5.Text = ""
    End Sub

    Private Sub txtChoroba6_Click(sender As Object, e As EventArgs) Handles txtChoroba6.Click
        txtChoroba6.Text = ""
    End Sub

    Private Sub txtMacierzyński6_Click(sender As Object, e As EventArgs) Handles txtMacierzyński6.Click
        txtMacierzyński6.Text = ""
    End Sub

    Private Sub txtBezpłatny6_Click(sender As Object, e As EventArgs) Handles txtBezpłatny6.Click
        txtBezpłatny6.Text = ""
    End Sub

    Private Sub txtOpieka6_Click(sender As Object, e As EventArgs) Handles txtOpieka6.Click
        txtOpieka6.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona6_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona6.Click
        txtNieusprawiedliwiona6.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc6_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc6.Click
        txtPrzepracowałMiesiąc6.Text = ""
    End Sub

    Private Sub txtChoroba7_Click(sender As Object, e As EventArgs) Handles txtChoroba7.Click
        txtChoroba7.Text = ""
    End Sub

    Private Sub txtMacierzyński7_Click(sender As Object, e As EventArgs) Handles txtMacierzyński7.Click
        txtMacierzyński7.Text = ""
    End Sub

    Private Sub txtBezpłatny7_Click(sender As Object, e As EventArgs) Handles txtBezpłatny7.Click
        txtBezpłatny7.Text = ""
    End Sub

    Private Sub txtOpieka7_Click(sender As Object, e As EventArgs) Handles txtOpieka7.Click
        txtOpieka7.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona7_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona7.Click
        txtNieusprawiedliwiona7.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc7_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc7.Click
        txtPrzepracowałMiesiąc7.Text = ""
    End Sub

    Private Sub txtChoroba8_Click(sender As Object, e As EventArgs) Handles txtChoroba8.Click
        txtChoroba8.Text = ""
    End Sub

    Private Sub txtMacierzyński8_Click(sender As Object, e As EventArgs) Handles txtMacierzyński8.Click
        txtMacierzyński8.Text = ""
    End Sub

    Private Sub txtBezpłatny8_Click(sender As Object, e As EventArgs) Handles txtBezpłatny8.Click
        txtBezpłatny8.Text = ""
    End Sub

    Private Sub txtOpieka8_Click(sender As Object, e As EventArgs) Handles txtOpieka8.Click
        txtOpieka8.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona8_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona8.Click
        txtNieusprawiedliwiona8.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc8_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc8.Click
        txtPrzepracowałMiesiąc8.Text = ""
    End Sub

    Private Sub txtChoroba9_Click(sender As Object, e As EventArgs) Handles txtChoroba9.Click
        txtChoroba9.Text = ""
    End Sub

    Private Sub txtMacierzyński9_Click(sender As Object, e As EventArgs) Handles txtMacierzyński9.Click
        txtMacierzyński9.Text = ""
    End Sub

    Private Sub txtBezpłatny9_Click(sender As Object, e As EventArgs) Handles txtBezpłatny9.Click
        txtBezpłatny9.Text = ""
    End Sub

    Private Sub txtOpieka9_Click(sender As Object, e As EventArgs) Handles txtOpieka9.Click
        txtOpieka9.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona9_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona9.Click
        txtNieusprawiedliwiona9.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc9_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc9.Click
        txtPrzepracowałMiesiąc9.Text = ""
    End Sub

    Private Sub txtChoroba10_Click(sender As Object, e As EventArgs) Handles txtChoroba10.Click
        txtChoroba10.Text = ""
    End Sub

    Private Sub txtMacierzyński10_Click(sender As Object, e As EventArgs) Handles txtMacierzyński10.Click
        txtMacierzyński10.Text = ""
    End Sub

    Private Sub txtBezpłatny10_Click(sender As Object, e As EventArgs) Handles txtBezpłatny10.Click
        txtBezpłatny10.Text = ""
    End Sub

    Private Sub txtOpieka10_Click(sender As Object, e As EventArgs) Handles txtOpieka10.Click
        txtOpieka10.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona10_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona10.Click
        txtNieusprawiedliwiona10.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc10_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc10.Click
        txtPrzepracowałMiesiąc10.Text = ""
    End Sub

    Private Sub txtChoroba11_Click(sender As Object, e As EventArgs) Handles txtChoroba11.Click
        txtChoroba11.Text = ""
    End Sub

    Private Sub txtMacierzyński11_Click(sender As Object, e As EventArgs) Handles txtMacierzyński11.Click
        txtMacierzyński11.Text = ""
    End Sub

    Private Sub txtBezpłatny11_Click(sender As Object, e As EventArgs) Handles txtBezpłatny11.Click
        txtBezpłatny11.Text = ""
    End Sub

    Private Sub txtOpieka11_Click(sender As Object, e As EventArgs) Handles txtOpieka11.Click
        txtOpieka11.Text = ""
    End Sub

    Private Sub txtNieusprawiedliwiona11_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona11.Click
        txtNieusprawiedliwiona11.Text = ""
    End Sub

    Private Sub txtPrzepracowałMiesiąc11_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc11.Click
        txtPrzepracowałMiesiąc11.Text = ""
    End Sub

    Private Sub txtChoroba12_Click(sender As Object, e As EventArgs) Handles txtChoroba12.Click
        txtChoroba12.Text = ""
    End Sub

    Private Sub txtMacierzyński12_Click(sender As Object, e As EventArgs) Handles txtMacierzyński12.Click
        txtMacierzyński12.Text = ""
    End Sub

    Private Sub txtBezpłatny12_Click(sender As Object, e As EventArgs) Handles txtBezpłatny12.Click
        txtBezpłatny12.Text = ""
    End Sub

    Private Sub txtOpieka12_Click(sender As Object, e As EventArgs) Handles txtOpieka12.Click
        txtOpieka12.Text = ""
    End Sub

    ''' <summary>
    ''' Clearing a box here changes only its Text and leaves its ForeColor as it was. A box marked
    ''' red stays red, and keeps blocking the save check, until other code recolors it.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona12_Click(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona12.Click
        txtNieusprawiedliwiona12.Text = ""
    End Sub
End Class
