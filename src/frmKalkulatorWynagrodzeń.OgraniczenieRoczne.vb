' Works out how much of this month's gross pay may still count toward the yearly cap on the
' pension and disability contribution base, and opens the program's other forms. Odśwież reads the
' gross from lblWynagrodzenieZasadnicze and the year from frmZwolnienia.intRok. It then fills the
' limit labels along one of two paths chosen by the radio buttons: monthly amounts from one
' employer, or declared totals across several employers. Results stay in the form-level fields
' Brutto, SumaRoku, OgraniczenieRok and Limit between calls. Three of the button handlers open
' their input forms only when earlier steps show as done through label and button captions.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblPrzekroczenieRóżnica As System.Windows.Forms.Label
    Friend WithEvents lblOgraniczenieMiesięczneTekst As System.Windows.Forms.Label
    Friend WithEvents lblLimit As System.Windows.Forms.Label
    Friend WithEvents grpOświadczenie As System.Windows.Forms.GroupBox
    Friend WithEvents txtPrzychódDrugiegoPracodawcy As System.Windows.Forms.TextBox
    Friend WithEvents txtSumaWszystkichPracodawców As System.Windows.Forms.TextBox
    Friend WithEvents grpMiesiące As System.Windows.Forms.GroupBox
    Friend WithEvents lblSumaRoku As System.Windows.Forms.Label
    Friend WithEvents txtLuty As System.Windows.Forms.TextBox
    Friend WithEvents txtMarzec As System.Windows.Forms.TextBox
    Friend WithEvents txtKwiecień As System.Windows.Forms.TextBox
    Friend WithEvents txtMaj As System.Windows.Forms.TextBox
    Friend WithEvents txtCzerwiec As System.Windows.Forms.TextBox
    Friend WithEvents txtLipiec As System.Windows.Forms.TextBox
    Friend WithEvents txtSierpień As System.Windows.Forms.TextBox
    Friend WithEvents txtWrzesień As System.Windows.Forms.TextBox
    Friend WithEvents txtPaździernik As System.Windows.Forms.TextBox
    Friend WithEvents txtListopad As System.Windows.Forms.TextBox
    Friend WithEvents txtStyczeń As System.Windows.Forms.TextBox
    Friend WithEvents lblLimitRoczny As System.Windows.Forms.Label
    Friend WithEvents rdbPracaWielu As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPracaJedna As System.Windows.Forms.RadioButton

    Dim Brutto As Double
    Dim SumaRoku As Double 'Suma składników miesięcznych od Styczna do miesiąca poprzedzającego obecny
    ''' <summary>
    ''' Holds the yearly cap for the chosen year. A year outside 2012–2019 matches no Case, so the
    ''' previous value stays, or 0 on first use.
    ''' </summary>
    Dim OgraniczenieRok As Double
    ''' <summary>
    ''' Single-employer meaning: -1 means the cap was reached in earlier months, 0 means no cut this
    ''' month, and a positive value is the amount of this month's gross still under the cap.
    ''' </summary>
    Dim Limit As Double
    Dim Przekroczenie As Double
    ''' <summary>
    ''' Called for its effect on the labels; declared without a return type, it returns Nothing.
    ''' Each TryParse leaves 0 for blank or unparsable text, so empty fields count as zero.
    ''' </summary>
    Function Odśwież()
        Double.TryParse(lblWynagrodzenieZasadnicze.Text, Brutto)
        Select Case frmZwolnienia.intRok
            Case 2012
                OgraniczenieRok = 105780
            Case 2013
                OgraniczenieRok = 111390
            Case 2014
                OgraniczenieRok = 112380
            Case 2015
                OgraniczenieRok = 118770
            Case 2016
                OgraniczenieRok = 121650
            Case 2017
                OgraniczenieRok = 127890
            Case 2018
                OgraniczenieRok = 133290
            Case 2019
                OgraniczenieRok = 142950
        End Select
        lblLimitRoczny.Text = Format$(OgraniczenieRok, "0.00")

        'RÓŻNE PRZYPADKI
        Dim Sty As Double
        Dim Lut As Double
        Dim Mar As Double
        Dim Kwi As Double
        Dim Maj As Double
        Dim Cze As Double
        Dim Lip As Double
        Dim Sie As Double
        Dim Wrz As Double
        Dim Paz As Double
        Dim Lis As Double

        Dim SumaWszystkich As Double
        Dim PrzychodII As Double

        Dim SumaRoczna As Double
        Dim SumaMzBSMsb As Double

        ' Single-employer path: the January–November amounts are summed and compared with the cap
        ' together with this month's gross.
        If rdbPracaJedna.Checked = True Then
            grpMiesiące.Visible = True
            grpOświadczenie.Visible = False

            Double.TryParse(txtStyczeń.Text, Sty)
            Double.TryParse(txtLuty.Text, Lut)
            Double.TryParse(txtMarzec.Text, Mar)
            Double.TryParse(txtKwiecień.Text, Kwi)
            Double.TryParse(txtMaj.Text, Maj)
            Double.TryParse(txtCzerwiec.Text, Cze)
            Double.TryParse(txtLipiec.Text, Lip)
            Double.TryParse(txtSierpień.Text, Sie)
            Double.TryParse(txtWrzesień.Text, Wrz)
            Double.TryParse(txtPaździernik.Text, Paz)
            Double.TryParse(txtListopad.Text, Lis)

            'Suma składniów (wypłaconych zanim nastąpioł zasiłek) od Stycznia do miesiąca poprzedzającego miesiąc wynikający z ostatniego zwolnienia
            SumaRoku = Sty + Lut + Mar + Kwi + Maj + Cze + Lip + Sie + Wrz + Paz + Lis

            lblSumaRoku.Text = Format$(SumaRoku, "0.00")

            'Różnica miedzy podstawą wymiaru składek emerytalnych, rentowych, chorobowych i wypadkowych a przerobniami roku
            SumaMzBSMsb = SumaRoku + Brutto - OgraniczenieRok

            ' A negative result means the cap is not yet reached. It is clamped to 0 so the
            ' difference label never shows a negative amount.
            If SumaMzBSMsb <= 0 Then
                SumaMzBSMsb = 0
                lblOgraniczenieMiesięczneTekst.Text = "Kwota limitu nie została jeszcze przekroczona!"
                lblLimit.Text = ""
            Else
                lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
            End If
            lblPrzekroczenieRóżnica.Text = Format$(SumaMzBSMsb, "0.00")

            'Limit
            'Jeżeli był osiągnięty wcześniej limit:
            If SumaRoku >= OgraniczenieRok Then
                ' This runs after the block above and overwrites its message, so a cap already
                ' passed before this month takes precedence over the current-month text.
                Limit = -1
                lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                lblLimit.Text = ""
            Else
                ' Remaining room under the cap, kept only if this month's gross exceeds it.
                ' Example: cap 142950, SumaRoku 140000 and Brutto 5000 give 2950 here and an
                ' excess of 2050 above.
                Limit = OgraniczenieRok - SumaRoku
                If Brutto > Limit Then
                    ' Jeżeli był przekroczony  limit w miesiącu (obecnym) zasiłkowym
                Else
                    Limit = 0
                End If
            End If
            ' Only a positive Limit is displayed; both -1 and 0 blank the label.
            If Limit <= 0 Then
                lblLimit.Text = ""
            Else
                lblLimit.Text = Format$(Limit, "0.00")
            End If

        End If

        '2 OŚWIADCZENIE - PRACUJE U DWÓCH PRACODAWCÓW NA UMOWIE O PRACĘ
        If rdbPracaWielu.Checked = True Then
        ' The two modes swap which input group is visible. If neither radio button is checked,
        ' only the yearly cap label is updated.
        grpMiesiące.Visible = False
        grpOświadczenie.Visible = True

            Double.TryParse(txtSumaWszystkichPracodawców.Text, SumaWszystkich)
            Double.TryParse(txtPrzychódDrugiegoPracodawcy.Text, PrzychodII)

            'Różnica miedzy podstawą wymiaru składek emerytalnych, rentowych, chorobowych i wypadkowych a przerobniami roku
            SumaRoczna = SumaWszystkich + PrzychodII + Brutto - OgraniczenieRok

            'Limit
            If SumaRoczna <= 0 Then
                ' The combined income of all employers plus this month's gross is still within the
                ' cap, so both the difference and Limit are zero.
                lblOgraniczenieMiesięczneTekst.Text = "Kwota limitu nie została jeszcze przekroczona!"
                lblPrzekroczenieRóżnica.Text = Format$(0, "0.00")
                Limit = 0
                lblLimit.Text = ""
            Else
                lblPrzekroczenieRóżnica.Text = Format$(SumaRoczna, "0.00")

                ' Splits the yearly excess between this employer and the second in proportion to
                ' this month's gross versus the second employer's income. Limit is this month's
                ' gross minus this employer's share. Format$ rounds to two places, and the string
                ' is converted back to Double. Example: cap 142950, SumaWszystkich 140000,
                ' PrzychodII 3000 and Brutto 5000 give an excess of 5050, a share of
                ' 5050×5000/8000 = 3156.25, and a Limit of 1843.75.
                Limit = Format$(Brutto - (SumaWszystkich + Brutto + PrzychodII - OgraniczenieRok) * Brutto / (Brutto + PrzychodII), "0.00")
                ' A negative Limit means this employer's share exceeds the whole gross.
                If Limit < 0 Then
                    If SumaWszystkich > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                        lblLimit.Text = ""
                    End If
                Else

                    ' Totals already above the cap before this month replace the limit message
                    ' instead of showing the split amount.
                    If SumaWszystkich > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                    Else
                        lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
                        lblLimit.Text = Format$(Limit, "0.00")
                    End If
                End If
            End If
        End If

    End Function

    Private Sub tabPracownik_Enter(sender As Object, e As EventArgs) Handles tabPracownik.Enter

    End Sub


    Private Sub btnInneProdukty_Click(sender As Object, e As EventArgs) Handles btnInneProdukty.Click

        frmOpis.Show()

    End Sub

    Private Sub btnSprawdź_Click(sender As Object, e As EventArgs) Handles btnSprawdź.Click

        frmFundusze.Show()

    End Sub

    Private Sub btnZwolnienia_Click(sender As Object, e As EventArgs) Handles btnZwolnienia.Click
        frmZwolnienia.Show()
    End Sub

    ''' <summary>
    ''' Captions act as progress flags. A sickness-day count of "0", or the wage button still
    ''' showing its prompt text, means a required step is missing. Or evaluates both sides, which
    ''' only reads captions here.
    ''' </summary>
    Private Sub btnSkładnikiMiesięczne_Click(sender As Object, e As EventArgs) Handles btnSkładnikiMiesięczne.Click

        'Sprawdzanme czy wymagane dane zostały wprowadzone.
        If lblIlośćDniChoroby.Text = "0" Or btnWynagrodzenieZaBM.Text = "Wprowadź dane wynagrodzeń za b. m." Then
            MsgBox("Nie wprowadzono danych!" & vbCrLf & vbCrLf _
                              & "1. Wprowadź informacje ze zwolnień lekarskich dotyczące nieobecności spowodowanych chorobą. Skorzystaj z przycisku 'Wprowadź dane zwolnień lekarskich'." & vbCrLf & vbCrLf _
                              & "2. Wprowadź dane wynagrodzeń bieżącego miesiąca. Skorzystaj z przycisku 'Wprowadź dane wynagrodzeń za b. m.'")
            Exit Sub
        End If

        frmSkładnikiMiesięczne.Show()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Same gate as the monthly handler, plus the monthly-components button caption. ZeroweMiesiące
    ''' is called on the default instance of frmSkładnkiRoczne before it is shown, on every click.
    ''' </summary>
    Private Sub btnSkładnikiRoczne_Click(sender As Object, e As EventArgs) Handles btnSkładnikiRoczne.Click

        'Sprawdzanme czy wymagane dane zostały wprowadzone.
        If lblIlośćDniChoroby.Text = "0" Or btnWynagrodzenieZaBM.Text = "Wprowadź dane wynagrodzeń za b. m." _
           Or btnSkładnikiMiesięczne.Text = "Wprowadź dane składników miesięcznych" Then
            MsgBox("Nie wprowadzono danych!" & vbCrLf & vbCrLf _
                  & "1. Wprowadź informacje ze zwolnień lekarskich dotyczące nieobecności spowodowanych chorobą. Skorzystaj z przycisku 'Wprowadź dane zwolnień lekarskich'." & vbCrLf & vbCrLf _
                  & "2. Wprowadź dane wynagrodzeń bieżącego miesiąca. Skorzystaj z przycisku 'Wprowadź dane wynagrodzeń za b. m.'" & vbCrLf & vbCrLf _
                  & "3. Wprowadź dne składników miesięcznych podstaw świadczeń chorobowych. Skorzystaj z zakładki 'Składniki miesięczne'.")
            Exit Sub
        End If

        frmSkładnkiRoczne.ZeroweMiesiące()
        frmSkładnkiRoczne.Show()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Uses the same three-condition gate and message as the yearly handler before showing the
    ''' quarterly form.
    ''' </summary>
    Private Sub btnSkładnikiKwartalne_Click(sender As Object, e As EventArgs) Handles btnSkładnikiKwartalne.Click

        'Sprawdzanme czy wymagane dane zostały wprowadzone.
        If lblIlośćDniChoroby.Text = "0" Or btnWynagrodzenieZaBM.Text = "Wprowadź dane wynagrodzeń za b. m." _
           Or btnSkładnikiMiesięczne.Text = "Wprowadź dane składników miesięcznych" Then
            MsgBox("Nie wprowadzono danych!" & vbCrLf & vbCrLf _
                 & "1. Wprowadź informacje ze zwolnień lekarskich dotyczące nieobecności spowodowanych chorobą. Skorzystaj z przycisku 'Wprowadź dane zwolnień lekarskich'." & vbCrLf & vbCrLf _
                 & "2. Wprowadź dane wynagrodzeń bieżącego miesiąca. Skorzystaj z przycisku 'Wprowadź dane wynagrodzeń za b. m.'" & vbCrLf & vbCrLf _
                 & "3. Wprowadź dne składników miesięcznych podstaw świadczeń chorobowych. Skorzystaj z zakładki 'Składniki miesięczne'.")
            Exit Sub
        End If

        frmSkładnikiKwartalne.Show()
        Exit Sub

    End Sub

End Class
