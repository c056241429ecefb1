''' <summary>
''' Works out pay for one day of work from the monthly hours to work and the deducted salary and
''' bonus read from frmWynagrodzenieZaBM. The user's hours entry and the bonus checkbox both run
''' Wyliczenie, which validates the hours, builds an hourly rate and multiplies it by the hours
''' worked. The result goes to this form's label and back into frmWynagrodzenieZaBM. The public
''' fields keep the last parsed and computed values.
''' </summary>
Public Class frmJedenDzieńPracy
    'Deklaracje 24.01.2021:
    Public dblIlośćGodzPrzepracowanych As Double
    ''' <summary>
    ''' Reused in stages: first the base pay, then the hourly rate, then the final pay for the day.
    ''' </summary>
    Public dblWynagrodzenieZa31Dzień As Double
    Public dblWynagrodzenieStałe As Double
    Public dblPremiaStała As Double

    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        ' Only hides the form, so the instance and its values remain; the result was already
        ' written by Wyliczenie.
        Me.Hide()
    End Sub

    Private Sub frmJedenDzieńPracy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Dla stałości danych przepisuję ilość godzin do przepracowania w miesiącu z frmWynagrodzenieZaBM:
        txtIlośćGodzinDoPrzepracowania.Text = frmWynagrodzenieZaBM.txtLiczbaGodzinDoPrzepracowania.Text
        intFlagaDruga = 1
        'Sprawdzono i załączono 19.12.2020.
    End Sub

    Private Sub txtIlośćGodzPrzepracowanych_Click(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.Click
        ' Clearing fires TextChanged, and Wyliczenie returns at once on empty text, so the label
        ' keeps its previous result until a new number is typed.
        txtIlośćGodzinPrzepracowanych.Text = ""
        'Sprawdzono i załączono 19.12.2020.
    End Sub


    Private Sub txtIlośćGodzPrzepracowanych_Leave(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.Leave
        If txtIlośćGodzinPrzepracowanych.Text = "" Then
            ' Setting the text here fires TextChanged again, so the pay is recomputed for the
            ' normalised value.
            txtIlośćGodzinPrzepracowanych.Text = "0,00"
        Else
            txtIlośćGodzinPrzepracowanych.Text = Format(Convert.ToDouble(txtIlośćGodzinPrzepracowanych.Text), "0.00")
        End If
        'Sprawdzono i załączono 19.12.2020.
    End Sub

    ''' <summary>
    ''' One handler for both controls, so ticking the bonus checkbox recomputes without retyping the
    ''' hours.
    ''' </summary>
    Private Sub txtIlośćGodzPrzepracowanych_TextChanged(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.TextChanged, chbUwzględniajPremię.CheckedChanged
        Call Wyliczenie()
        'Sprawdzono i załączono 19.12.2020.
    End Sub


    'Procedura wyliczenia wynagrodzienia za jeden dzień pracy:
    Public Function Wyliczenie()

        ' Copied again on every run so that changes on frmWynagrodzenieZaBM are picked up.
        txtIlośćGodzinDoPrzepracowania.Text = frmWynagrodzenieZaBM.txtLiczbaGodzinDoPrzepracowania.Text
        Dim dblIlośćGodzDoPrzepracowania As Double
        ' If the text is empty or does not parse, it stays 0.
        Double.TryParse(txtIlośćGodzinDoPrzepracowania.Text, dblIlośćGodzDoPrzepracowania)

        'Zgłaszanie błędów:
        If txtIlośćGodzinPrzepracowanych.Text = "" Then Exit Function
        If Not IsNumeric(txtIlośćGodzinPrzepracowanych.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtIlośćGodzinPrzepracowanych.Text = ""
            Exit Function
        End If
        Double.TryParse(txtIlośćGodzinPrzepracowanych.Text, dblIlośćGodzPrzepracowanych)
        If dblIlośćGodzPrzepracowanych > 24 Then
            MsgBox("Nieprawidłowa ilość godzin!")
            dblIlośćGodzPrzepracowanych = 0
            txtIlośćGodzinPrzepracowanych.Text = "0,00"
            Exit Function
        End If
        ' Values above 24 have already returned, so in practice this branch catches negative
        ' hours.
        If dblIlośćGodzPrzepracowanych < 0 Or dblIlośćGodzPrzepracowanych >= 200 Then
            MsgBox("Nieprawidłowy zakres! Sprawdź poprawność wprowadzonych godzin nieprzepracowanych.")
            txtIlośćGodzinPrzepracowanych.Text = ""
            Exit Function
        End If

        'Wczytaj wartość wynagrodzenia potrącanego:
        If frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = "" Then
            dblWynagrodzenieStałe = 0
        Else
            Double.TryParse(frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text, dblWynagrodzenieStałe)
        End If
        'Wczytaj wartość potrącanej premii:
        If frmWynagrodzenieZaBM.txtPremiePotrącane.Text = "" Then
            dblPremiaStała = 0
        Else
            Double.TryParse(frmWynagrodzenieZaBM.txtPremiePotrącane.Text, dblPremiaStała)
        End If

        'Czy w wyliczeniu uwzględniać również potrącaną premię?
        If chbUwzględniajPremię.Checked = True Then
            dblWynagrodzenieZa31Dzień = dblWynagrodzenieStałe + dblPremiaStała
        Else
            dblWynagrodzenieZa31Dzień = dblWynagrodzenieStałe
        End If

        'Wyliczenie wynagrodzienia za jeden dzień pracy:
        If dblIlośćGodzDoPrzepracowania = 0 Then
            dblWynagrodzenieZa31Dzień = 0
        Else
            ' The rate is rounded before multiplying, e.g. 4200 / 168 = 25.00, then 25.00 × 8
            ' hours = 200.00; with a ticked bonus of 840, 5040 / 168 = 30.00, giving 240.00.
            dblWynagrodzenieZa31Dzień = dblWynagrodzenieZa31Dzień / dblIlośćGodzDoPrzepracowania
            dblWynagrodzenieZa31Dzień = Math.Round(dblWynagrodzenieZa31Dzień, 2)
            dblWynagrodzenieZa31Dzień = dblWynagrodzenieZa31Dzień * dblIlośćGodzPrzepracowanych
            dblWynagrodzenieZa31Dzień = Math.Round(dblWynagrodzenieZa31Dzień, 2)
        End If
        'Formatowanie na label:
        lblWynagrodzenieZa31Dzień.Text = dblWynagrodzenieZa31Dzień.ToString("n2")
        'Wartość do lisy liczenia dla 31-szego dnia:
        frmWynagrodzenieZaBM.txtWynagrodzebnieZa31Dzień.Text = dblWynagrodzenieZa31Dzień.ToString("n2")
        'Sprawdzono i załączono 19.12.2020.
    End Function

End Class
