' Resets and partly cancels a form of up to five entry rows, where each row has three radio
' buttons, a percent combo box, a from/to pair of date pickers and message labels. The cancel
' buttons work as a cascade: cancelling row n clears rows n to 5, re-enables only row n's radio
' buttons and disables every later row's, so rows open one after another. The full reset asks for
' confirmation, clears all rows and rewrites the settlement month and year labels on
' frmKalkulatorWynagrodzeń. ZerowanieDanych pushes a reset through the quarterly, monthly and
' yearly component forms and that calculator, while SumaDni totals the five day-count labels.
Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as Function with no return type and no Return, so it yields Nothing as Object and
    ''' is used as a procedure. It resets the forms in a fixed sequence: the quarterly form first,
    ''' then the monthly one, then the yearly one, then the calculator's labels.
    ''' </summary>
    Function ZerowanieDanych()
        ' On the quarterly form, Decyzja runs before the reset and the form is saved and closed
        ' right after it.
        frmSkładnikiKwartalne.Decyzja()
        frmSkładnikiKwartalne.ZerowanieDanych()
        frmSkładnikiKwartalne.ZapiszZamknij()
        frmSkładnikiMiesięczne.ZerowanieDanych()
        frmSkładnikiMiesięczne.ZapiszIZamknij()
        ' The yearly form is zeroed and its year is updated before Decyzja and the two
        ' calculations run, and Sumowanie comes after both, so PrzepiszDane copies totals built
        ' from the reset state.
        frmSkładnkiRoczne.Zerowanie()
        frmSkładnkiRoczne.AktualizacjaRoku()
        frmSkładnkiRoczne.Decyzja()
        frmSkładnkiRoczne.WyliczeniePrzyjmowanych()
        frmSkładnkiRoczne.WyliczenieUzupełnianych()
        frmSkładnkiRoczne.Sumowanie()
        frmSkładnkiRoczne.PrzepiszDane()
        ' The month-of-employment box is ticked, and every sum label is set to "0,00" and every
        ' month-count label to "0", with the comma decimal format those labels use.
        frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True
        frmKalkulatorWynagrodzeń.lblSumaPodstawaWynagrodzenie.Text = "0,00"
        frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text = "0,00"
        frmKalkulatorWynagrodzeń.lblSumaskładnikówKwartalnychWynagrodzenia.Text = "0,00"
        frmKalkulatorWynagrodzeń.lblSumaSkładnikówKwartalnychZasiłki.Text = "0,00"
        frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text = "0"
        frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejZasiłek.Text = "0"
        frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Text = "0"
        frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Text = "0"
        frmSkładnikiMiesięczne.AktywacjaPrzycisku()
        ' Różnica is assigned 12 just before WpisMiesięcy is called.
        frmKalkulatorWynagrodzeń.Różnica = 12
        frmSkładnikiMiesięczne.WpisMiesięcy()
    End Function

    Function SumaDni()
        ' Each label is converted with Convert.ToInt32, so an empty or non-numeric label throws
        ' FormatException and nothing is written. The integer sum is converted implicitly to text;
        ' for example 3, 5, 0, 0 and 0 give "8".
        lblSumaDniChoroby.Text = Convert.ToInt32(lblIlośćDni1.Text) + Convert.ToInt32(lblIlośćDni2.Text) + Convert.ToInt32(lblIlośćDni3.Text) + Convert.ToInt32(lblIlośćDni4.Text) + Convert.ToInt32(lblIlośćDni5.Text)
    End Function

    ''' <summary>
    ''' Clears all five rows only after a Yes in the dialog; a No leaves every control untouched.
    ''' </summary>
    Private Sub btnWyzerujDane_Click(sender As Object, e As EventArgs) Handles btnWyzerujDane.Click
        Dim przyciski1 = MsgBoxStyle.YesNo
        Dim odpowiedź1 As MsgBoxResult
        odpowiedź1 = MsgBox("Czy na pewno chcesz wyzerować wprowadzone wcześniej dane?", przyciski1, "Anuluj wprowadzone dane")
        If odpowiedź1 = MsgBoxResult.No Then
            Exit Sub
        Else
            ' Unlike the cancel buttons, this path also clears lblKomunikat1 to 5 and rewrites the
            ' period labels on the calculator form. Row 1's radio buttons are unchecked but keep
            ' their Enabled state, while rows 2 to 5 are disabled.
            rdbWynagrodzenie1.Checked = False
            rdbZasiłek1.Checked = False
            rdbOpiekuńczy1.Checked = False
            rdbWynagrodzenie2.Checked = False
            rdbZasiłek2.Checked = False
            rdbOpiekuńczy2.Checked = False
            rdbWynagrodzenie3.Checked = False
            rdbZasiłek3.Checked = False
            rdbOpiekuńczy3.Checked = False
            rdbWynagrodzenie4.Checked = False
            rdbZasiłek4.Checked = False
            rdbOpiekuńczy4.Checked = False
            rdbWynagrodzenie5.Checked = False
            rdbZasiłek5.Checked = False
            rdbOpiekuńczy5.Checked = False
            rdbWynagrodzenie2.Enabled = False
            rdbZasiłek2.Enabled = False
            rdbOpiekuńczy2.Enabled = False
            rdbWynagrodzenie3.Enabled = False
            rdbZasiłek3.Enabled = False
            rdbOpiekuńczy3.Enabled = False
            rdbWynagrodzenie4.Enabled = False
            rdbZasiłek4.Enabled = False
            rdbOpiekuńczy4.Enabled = False
            rdbWynagrodzenie5.Enabled = False
            rdbZasiłek5.Enabled = False
            rdbOpiekuńczy5.Enabled = False
            cmbProcent1.Text = ""
            cmbProcent2.Text = ""
            cmbProcent3.Text = ""
            cmbProcent4.Text = ""
            cmbProcent5.Text = ""
            lblKomunikatProcent1.Text = ""
            lblKomunikatProcent2.Text = ""
            lblKomunikatProcent3.Text = ""
            lblKomunikatProcent4.Text = ""
            lblKomunikatProcent5.Text = ""
            ' The date pickers are reset to Today before the month is read, so the month computed
            ' below is always the current month.
            dtpOd1.Value = Today
            dtpOd2.Value = Today
            dtpOd3.Value = Today
            dtpOd4.Value = Today
            dtpOd5.Value = Today
            dtpDo1.Value = Today
            dtpDo2.Value = Today
            dtpDo3.Value = Today
            dtpDo4.Value = Today
            dtpDo5.Value = Today
            lblKomunikat1.Text = ""
            lblKomunikat2.Text = ""
            lblKomunikat3.Text = ""
            lblKomunikat4.Text = ""
            lblKomunikat5.Text = ""
            ' The month comes from dtpOd1's text parsed back into a Date and is stored as a
            ' String. The Case values are integers, so VB converts for the comparison; for
            ' example, in March Month returns 3 and miesiąc becomes "marzec". Any value from 1 to
            ' 12 matches a Case, so miesiąc is never left as "".
            Dim miesiąc2 As String = Month(CType(dtpOd1.Text, Date))
            Dim miesiąc As String = ""
            Select Case miesiąc2
                Case 1
                    miesiąc = "styczeń"
                Case 2
                    miesiąc = "luty"
                Case 3
                    miesiąc = "marzec"
                Case 4
                    miesiąc = "kwiecień"
                Case 5
                    miesiąc = "maj"
                Case 6
                    miesiąc = "czerwiec"
                Case 7
                    miesiąc = "lipiec"
                Case 8
                    miesiąc = "sierpień"
                Case 9
                    miesiąc = "wrzesień"
                Case 10
                    miesiąc = "październik"
                Case 11
                    miesiąc = "listopad"
                Case 12
                    miesiąc = "grudzień"
            End Select
            ' Ogranicznie is called before the six period labels are written.
            frmKalkulatorWynagrodzeń.Ogranicznie()
            frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text = miesiąc
            ' The three year labels take intRok, not the year of dtpOd1, so they show whatever
            ' that member holds.
            frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text = intRok.ToString()
            frmKalkulatorWynagrodzeń.lblMiesiącRozliczeniowyKwartalny.Text = miesiąc
            frmKalkulatorWynagrodzeń.lblRokRozliczeniowyKwartalny.Text = intRok.ToString()
            frmKalkulatorWynagrodzeń.lblMiesiącRozliczeniowyRoczny.Text = miesiąc
            frmKalkulatorWynagrodzeń.lblRokRozliczeniowyRoczny.Text = intRok.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Accepts only years 2012 to 2019 inclusive, so 2011 is rejected and 2019 passes. A rejected
    ''' date is replaced by Today, and the check runs only when the focus leaves dtpOd1.
    ''' </summary>
    Private Sub dtpOd1_Leave(sender As Object, e As EventArgs) Handles dtpOd1.Leave
        Dim rok As Integer = Year(CType(dtpOd1.Value, Date))
        If rok < 2012 Or rok > 2019 Then
            MsgBox("Niewłaściwy zakres dat! Program działa jedynie w zakresie lat: od początku 2012 do końca 2019 roku")
            dtpOd1.Value = Today
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Cancelling row 1 clears every row like the full reset, with no confirmation. It does not
    ''' touch lblKomunikat1 to 5 or the calculator's period labels.
    ''' </summary>
    Private Sub btnAnuluj1_Click(sender As Object, e As EventArgs) Handles btnAnuluj1.Click
        rdbWynagrodzenie1.Checked = False
        rdbZasiłek1.Checked = False
        rdbOpiekuńczy1.Checked = False
        rdbWynagrodzenie2.Checked = False
        rdbZasiłek2.Checked = False
        rdbOpiekuńczy2.Checked = False
        rdbWynagrodzenie3.Checked = False
        rdbZasiłek3.Checked = False
        rdbOpiekuńczy3.Checked = False
        rdbWynagrodzenie4.Checked = False
        rdbZasiłek4.Checked = False
        rdbOpiekuńczy4.Checked = False
        rdbWynagrodzenie5.Checked = False
        rdbZasiłek5.Checked = False
        rdbOpiekuńczy5.Checked = False
        rdbWynagrodzenie2.Enabled = False
        rdbZasiłek2.Enabled = False
        rdbOpiekuńczy2.Enabled = False
        rdbWynagrodzenie3.Enabled = False
        rdbZasiłek3.Enabled = False
        rdbOpiekuńczy3.Enabled = False
        rdbWynagrodzenie4.Enabled = False
        rdbZasiłek4.Enabled = False
        rdbOpiekuńczy4.Enabled = False
        rdbWynagrodzenie5.Enabled = False
        rdbZasiłek5.Enabled = False
        rdbOpiekuńczy5.Enabled = False
        cmbProcent1.Text = ""
        cmbProcent2.Text = ""
        cmbProcent3.Text = ""
        cmbProcent4.Text = ""
        cmbProcent5.Text = ""
        lblKomunikatProcent1.Text = ""
        lblKomunikatProcent2.Text = ""
        lblKomunikatProcent3.Text = ""
        lblKomunikatProcent4.Text = ""
        lblKomunikatProcent5.Text = ""
        dtpOd1.Value = Today
        dtpOd2.Value = Today
        dtpOd3.Value = Today
        dtpOd4.Value = Today
        dtpOd5.Value = Today
        dtpDo1.Value = Today
        dtpDo2.Value = Today
        dtpDo3.Value = Today
        dtpDo4.Value = Today
        dtpDo5.Value = Today
        ' Zwolnienie1 runs after every field is cleared, so it sees the emptied state.
        Zwolnienie1()

    End Sub

    ''' <summary>
    ''' Rows before this one are kept. Row 2 is emptied and re-enabled, and rows 3 to 5 are emptied
    ''' and disabled so they cannot be filled before row 2.
    ''' </summary>
    Private Sub btnAnuluj2_Click(sender As Object, e As EventArgs) Handles btnAnuluj2.Click
        rdbWynagrodzenie2.Checked = False
        rdbZasiłek2.Checked = False
        rdbOpiekuńczy2.Checked = False
        rdbWynagrodzenie3.Checked = False
        rdbZasiłek3.Checked = False
        rdbOpiekuńczy3.Checked = False
        rdbWynagrodzenie4.Checked = False
        rdbZasiłek4.Checked = False
        rdbOpiekuńczy4.Checked = False
        rdbWynagrodzenie5.Checked = False
        rdbZasiłek5.Checked = False
        rdbOpiekuńczy5.Checked = False
        rdbWynagrodzenie2.Enabled = True
        rdbZasiłek2.Enabled = True
        rdbOpiekuńczy2.Enabled = True
        rdbWynagrodzenie3.Enabled = False
        rdbZasiłek3.Enabled = False
        rdbOpiekuńczy3.Enabled = False
        rdbWynagrodzenie4.Enabled = False
        rdbZasiłek4.Enabled = False
        rdbOpiekuńczy4.Enabled = False
        rdbWynagrodzenie5.Enabled = False
        rdbZasiłek5.Enabled = False
        rdbOpiekuńczy5.Enabled = False
        cmbProcent2.Text = ""
        cmbProcent3.Text = ""
        cmbProcent4.Text = ""
        cmbProcent5.Text = ""
        lblKomunikatProcent2.Text = ""
        lblKomunikatProcent3.Text = ""
        lblKomunikatProcent4.Text = ""
        lblKomunikatProcent5.Text = ""
        dtpOd2.Value = Today
        dtpOd3.Value = Today
        dtpOd4.Value = Today
        dtpOd5.Value = Today
        dtpDo2.Value = Today
        dtpDo3.Value = Today
        dtpDo4.Value = Today
        dtpDo5.Value = Today
    End Sub

    ''' <summary>
    ''' Same cascade from row 3: rows 1 and 2 stay, row 3 is emptied and enabled, and rows 4 and 5
    ''' are emptied and disabled.
    ''' </summary>
    Private Sub btnAnuluj3_Click(sender As Object, e As EventArgs) Handles btnAnuluj3.Click
        rdbWynagrodzenie3.Checked = False
        rdbZasiłek3.Checked = False
        rdbOpiekuńczy3.Checked = False
        rdbWynagrodzenie4.Checked = False
        rdbZasiłek4.Checked = False
        rdbOpiekuńczy4.Checked = False
        rdbWynagrodzenie5.Checked = False
        rdbZasiłek5.Checked = False
        rdbOpiekuńczy5.Checked = False
        rdbWynagrodzenie3.Enabled = True
        rdbZasiłek3.Enabled = True
        rdbOpiekuńczy3.Enabled = True
        rdbWynagrodzenie4.Enabled = False
        rdbZasiłek4.Enabled = False
        rdbOpiekuńczy4.Enabled = False
        rdbWynagrodzenie5.Enabled = False
        rdbZasiłek5.Enabled = False
        rdbOpiekuńczy5.Enabled = False
        cmbProcent3.Text = ""
        cmbProcent4.Text = ""
        cmbProcent5.Text = ""
        lblKomunikatProcent3.Text = ""
        lblKomunikatProcent4.Text = ""
        lblKomunikatProcent5.Text = ""
        dtpOd3.Value = Today
        dtpOd4.Value = Today
        dtpOd5.Value = Today
        dtpDo3.Value = Today
        dtpDo4.Value = Today
        dtpDo5.Value = Today
    End Sub

    ''' <summary>
    ''' Same cascade from row 4: rows 1 to 3 stay, row 4 is emptied and enabled, and row 5 is
    ''' emptied and disabled.
    ''' </summary>
    Private Sub btnAnuluj4_Click(sender As Object, e As EventArgs) Handles btnAnuluj4.Click
        rdbWynagrodzenie4.Checked = False
        rdbZasiłek4.Checked = False
        rdbOpiekuńczy4.Checked = False
        rdbWynagrodzenie5.Checked = False
        rdbZasiłek5.Checked = False
        rdbOpiekuńczy5.Checked = False
        rdbWynagrodzenie4.Enabled = True
        rdbZasiłek4.Enabled = True
        rdbOpiekuńczy4.Enabled = True
        rdbWynagrodzenie5.Enabled = False
        rdbZasiłek5.Enabled = False
        rdbOpiekuńczy5.Enabled = False
        cmbProcent4.Text = ""
        cmbProcent5.Text = ""
        lblKomunikatProcent4.Text = ""
        lblKomunikatProcent5.Text = ""
        dtpOd4.Value = Today
        dtpOd5.Value = Today
        dtpDo4.Value = Today
        dtpDo5.Value = Today
    End Sub

    ''' <summary>
    ''' The last row has no later rows, so only row 5 is emptied and its radio buttons re-enabled.
    ''' </summary>
    Private Sub btnAnuluj5_Click(sender As Object, e As EventArgs) Handles btnAnuluj5.Click
        rdbWynagrodzenie5.Checked = False
        rdbZasiłek5.Checked = False
        rdbOpiekuńczy5.Checked = False
        rdbWynagrodzenie5.Enabled = True
        rdbZasiłek5.Enabled = True
        rdbOpiekuńczy5.Enabled = True
        cmbProcent5.Text = ""
        lblKomunikatProcent5.Text = ""
        dtpOd5.Value = Today
        dtpDo5.Value = Today
    End Sub

    ''' <summary>
    ''' Show opens the explanations form without blocking this form, so both stay usable.
    ''' </summary>
    Private Sub btnObjaśnienia_Click(sender As Object, e As EventArgs) Handles btnObjaśnienia.Click
        frmObjaśnieniaZwolnienia.Show()
    End Sub
End Class
