' Event handlers for the remuneration form: any change to the 30/31 choice, the settlement period
' labels, the 31st-day amount or the bonus and other-pay check boxes triggers a full
' WyliczenieWynagrodzeń recalculation, while the buttons open related forms. The 31st-day amount
' is stored in dblWynagrodzenieZa31 before recalculating, so the calculation sees the new value.
Partial Public Class frmWynagrodzenieZaBM
    Inherits System.Windows.Forms.Form

    Private Sub btnJedenDzieńPracy_Click(sender As System.Object, e As System.EventArgs) Handles btnJedenDzieńPracy.Click
        ' Only when Deklaracje.intFlagaDruga is 1 are the days entered and the one-day form
        ' recalculated; otherwise it is shown without those calls.
        If Deklaracje.intFlagaDruga = 1 Then
            WprowadźDni()
            frmJedenDzieńPracy.Wyliczenie()
        End If
        frmJedenDzieńPracy.Show()

    End Sub

    Private Sub btnZobaczWyliczenie_Click(sender As System.Object, e As System.EventArgs) Handles btnZobaczWyliczenie.Click
        frmZobaczWyliczenieWynagrodzeniaZaBM.Show()
    End Sub

    ''' <summary>
    ''' Switching between the two radio buttons raises CheckedChanged on both, so one click
    ''' recalculates twice.
    ''' </summary>
    Private Sub rdbWybórX_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbWybór31.CheckedChanged, rdbWybór30.CheckedChanged
        Call WyliczenieWynagrodzeń()
    End Sub

    Private Sub lblOkresRozliczeniowyX_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblOkresRozliczeniowyRok.TextChanged, lblOkresRozliczeniowyMiesiąc.TextChanged
        Call WyliczenieWynagrodzeń()
    End Sub

    Private Sub txtWynagrodzebnieZa31Dzień_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtWynagrodzebnieZa31Dzień.TextChanged
        ' Unparsable or empty text sets dblWynagrodzenieZa31 to 0, because TryParse zeroes its
        ' result on failure.
        Double.TryParse(Me.txtWynagrodzebnieZa31Dzień.Text, dblWynagrodzenieZa31)
        Call WyliczenieWynagrodzeń()
    End Sub

    Private Sub chbNiepotrącane_X_Potrącane_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbNiepotrącaneInnePotrącane.CheckedChanged, chbNiepotrącanePremiePotrącane.CheckedChanged
        Call WyliczenieWynagrodzeń()
    End Sub

    Private Sub chbX_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbPremiePotrącane.CheckedChanged, chbPremieNiepotrącane.CheckedChanged, chbInnePotrącane.CheckedChanged, chbInneNiepotrącane.CheckedChanged, chbInneOskładkowane.CheckedChanged, chbInneOpodatkowane.CheckedChanged, chbInneOskładkowaneOpodatkowane.CheckedChanged
        Call WyliczenieWynagrodzeń()
    End Sub


    Private Sub btnObjaśnienia_Click(sender As System.Object, e As System.EventArgs) Handles btnObjaśnienia.Click
        frmObjaśnieniaWynagrodzenieZaBM.Show()
    End Sub

End Class
