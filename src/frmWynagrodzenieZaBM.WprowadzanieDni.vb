' Collects this month's pay amounts for the payroll calculator and shows the month's working days
' and hours. On load it copies the period labels from frmKalkulatorWynagrodzeń, calls WprowadźDni
' to fill the days and hours, and sets the amount boxes in GroupBox1 and GroupBox3 to "0,00". Each
' amount box follows the same cycle: Click clears it, TextChanged checks the text, stores it in a
' shared field and recalculates through WyliczenieWynagrodzeń, and Leave puts back "0,00" or a
' two-decimal format. The save button pushes results into the main form and only hides this
' window, so the instance and its entered values stay available.
Partial Public Class frmWynagrodzenieZaBM
    Inherits System.Windows.Forms.Form

    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        ' The net calculation runs before the totals on frmZobaczWyliczenieWynagrodzeniaZaBM are
        ' checked, so the button text below reflects this save.
        frmKalkulatorWynagrodzeń.BruttoToNetto()

        ' If any one of the three totals is positive, the main form offers editing and enables its
        ' breakdown button. If all three are zero or less, it goes back to the "enter data" text
        ' with that button disabled.
        If frmZobaczWyliczenieWynagrodzeniaZaBM.dblSumaWartości > 0 Or frmZobaczWyliczenieWynagrodzeniaZaBM.dblSumaPodstawaSpołecznych > 0 Or frmZobaczWyliczenieWynagrodzeniaZaBM.dblSumaPodstawaOpodatkowania > 0 Then
            frmKalkulatorWynagrodzeń.btnWynagrodzenieZaBM.Text = "Edytuj dane wynagrodzeń za b. m."
            frmKalkulatorWynagrodzeń.btnZobaczWyliczenieZasadniczego.Enabled = True
        Else
            frmKalkulatorWynagrodzeń.btnWynagrodzenieZaBM.Text = "Wprowadź dane wynagrodzeń za b. m."
            frmKalkulatorWynagrodzeń.btnZobaczWyliczenieZasadniczego.Enabled = False
        End If

        ' Hide rather than Close, so the next showing reuses this instance with its fields and
        ' text boxes intact.
        Me.Hide()
    End Sub

    'Funkcja wprowadź dni -------------------------------------------------

    Public Function WprowadźDni()

        '(12 pozycji: od stycznia do grudnia)
        Dim Dni(), Dni1(), Dni2(), Dni3(), Dni4(), Dni5(), Dni6(), Dni7(), Dni8() As Integer
        ' The year comes from the main form's period label. The month comes from the start date on
        ' frmZwolnienia, not from this form's period label.
        Dim intMiesiąc, intRok As Integer

        Integer.TryParse(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text, intRok)
        Integer.TryParse(Month(CDate(frmZwolnienia.dtpOd1.Text)), intMiesiąc)

        ' Each nine-entry table is picked by year from 2011 to 2019 in the Select Case below and
        ' indexed by month minus one, so January reads entry 0.
        Dni = {20, 20, 23, 20, 21, 21, 21, 22, 22, 21, 20, 21} 'Liczba dni - 12 pozycji
        Dni1 = {21, 21, 22, 20, 21, 20, 22, 22, 20, 23, 21, 19} 'Liczba dni - 12 pozycji
        Dni2 = {22, 20, 21, 21, 20, 20, 23, 21, 21, 23, 19, 20} 'Liczba dni - 12 pozycji

        Dni3 = {21, 20, 21, 21, 20, 20, 23, 20, 22, 23, 18, 21} 'Liczba dni - 12 pozycji
        Dni4 = {20, 20, 22, 21, 20, 21, 23, 20, 22, 22, 20, 21} 'Liczba dni - 12 pozycji
        Dni5 = {19, 21, 22, 21, 20, 22, 21, 22, 22, 21, 20, 21} 'Liczba dni - 12 pozycji

        Dni6 = {21, 20, 23, 19, 21, 21, 21, 22, 21, 22, 20, 19} 'Liczba dni - 12 pozycji
        Dni7 = {21, 20, 22, 20, 20, 21, 22, 22, 20, 23, 21, 19} 'Liczba dni - 12 pozycji
        Dni8 = {22, 20, 21, 21, 21, 19, 23, 21, 21, 23, 19, 20} 'Liczba dni - 12 pozycji

        'Liczba godzin -----------------------------------------------------------

        GodzinyPracy2011 = {160, 160, 184, 160, 168, 168, 168, 176, 176, 168, 160, 168}
        GodzinyPracy2012 = {168, 168, 176, 160, 168, 160, 176, 176, 160, 184, 168, 152}
        GodzinyPracy2013 = {176, 160, 168, 168, 160, 160, 184, 168, 168, 184, 152, 160}
        GodzinyPracy2014 = {168, 160, 168, 168, 160, 160, 184, 160, 176, 184, 144, 168}

        GodzinyPracy2015 = {160, 160, 176, 168, 160, 168, 184, 160, 176, 176, 160, 168}
        GodzinyPracy2016 = {152, 168, 176, 168, 160, 176, 168, 176, 176, 168, 160, 168}
        GodzinyPracy2017 = {168, 160, 184, 152, 168, 168, 168, 176, 168, 176, 160, 152}
        GodzinyPracy2018 = {168, 160, 176, 160, 160, 168, 176, 176, 160, 184, 168, 152}
        GodzinyPracy2019 = {176, 160, 168, 168, 168, 152, 184, 168, 168, 184, 152, 160}

        ' The integer year is compared with string cases, which VB converts. For a year outside
        ' 2011–2019 no case matches, and both controls keep whatever text they already had.
        Select Case intRok
            Case "2011"
                lblLiczbaDniDoPrzepracowania.Text = Dni.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2011(intMiesiąc - 1)
            Case "2012"
                lblLiczbaDniDoPrzepracowania.Text = Dni1.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2012(intMiesiąc - 1)
            Case "2013"
                lblLiczbaDniDoPrzepracowania.Text = Dni2.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2013(intMiesiąc - 1)
            Case "2014"
                lblLiczbaDniDoPrzepracowania.Text = Dni3.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2014(intMiesiąc - 1)
            Case "2015"
                lblLiczbaDniDoPrzepracowania.Text = Dni4.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2015(intMiesiąc - 1)
            Case "2016"
                lblLiczbaDniDoPrzepracowania.Text = Dni5.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2016(intMiesiąc - 1)
            Case "2017"
                lblLiczbaDniDoPrzepracowania.Text = Dni6.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2017(intMiesiąc - 1)
            Case "2018"
                lblLiczbaDniDoPrzepracowania.Text = Dni7.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2018(intMiesiąc - 1)
            Case "2019"
                lblLiczbaDniDoPrzepracowania.Text = Dni8.GetValue(intMiesiąc - 1)
                txtLiczbaGodzinDoPrzepracowania.Text = GodzinyPracy2019(intMiesiąc - 1)
        End Select

        ' The hours are read back from the text box, so for an unmatched year the scaling below
        ' uses the previously shown value.
        Dim StałaGodzinyRoboczej As Double
        Double.TryParse(txtLiczbaGodzinDoPrzepracowania.Text, StałaGodzinyRoboczej)

        ' A 1/1 fraction leaves the hours as the plain table value. Any other fraction rescales
        ' them. For example, 168 hours at 1/2 gives 84,00, and 160 at 3/4 gives 120,00, shown with
        ' two decimals.
        If intEtatUp = 1 And intEtatDown = 1 Then

        Else
            StałaGodzinyRoboczej = (StałaGodzinyRoboczej * intEtatUp) / intEtatDown
            StałaGodzinyRoboczej = Math.Round(StałaGodzinyRoboczej, 2)

            txtLiczbaGodzinDoPrzepracowania.Text = StałaGodzinyRoboczej.ToString("n2")
        End If

    End Function

    Private Sub frmWynagrodzenieZaBM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        intPomocniczaOkno = 1

        lblOkresRozliczeniowyMiesiąc.Text = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text
        lblOkresRozliczeniowyRok.Text = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text
        lblTekstWynagrodzenie.Text = "Wynagrodzenie za " & lblOkresRozliczeniowyMiesiąc.Text & " " & lblOkresRozliczeniowyRok.Text & " r.:"

        ' The days and hours must be filled before the zeroing loop. That loop overwrites only
        ' labels that are still empty, so the two filled values survive.
        WprowadźDni()

        ' Only direct children of the two named group boxes are touched. Controls nested deeper,
        ' or in other group boxes, are left unchanged.
        For Each ctr As Control In Me.Controls
            If ctr.GetType Is GetType(GroupBox) Then
                For Each ctrGrb As Control In ctr.Controls
                    If CType(ctr, GroupBox).Name = "GroupBox1" Or CType(ctr, GroupBox).Name = "GroupBox3" Then
                        If ctrGrb.GetType Is GetType(TextBox) Then
                            ' Setting Text raises TextChanged for these boxes, so their validation
                            ' handlers run with "0,00" during load.
                            CType(ctrGrb, TextBox).Text = "0,00"
                        End If
                    End If
                Next

                For Each ctrLbl As Control In ctr.Controls
                    If CType(ctr, GroupBox).Name = "GroupBox1" Or CType(ctr, GroupBox).Name = "GroupBox3" Then
                        If ctrLbl.GetType Is GetType(Label) Then

                            If CType(ctrLbl, Label).Text = "" Then
                                CType(ctrLbl, Label).Text = "0,00"
                            End If

                        End If
                    End If
                Next
            End If

        Next
    End Sub

    '1 TxB - sp. odliczane obowiązkowe --------------------------------------------------------------------

    Private Sub txtWynagrodzeniePotrącane_Click(sender As Object, e As EventArgs) Handles txtWynagrodzeniePotrącane.Click
        ' Emptying the box makes the TextChanged handler exit at once, so no warning appears while
        ' the user starts typing.
        txtWynagrodzeniePotrącane.Text = ""
    End Sub

    Private Sub txtWynagrodzeniePotrącane_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzeniePotrącane.Leave
        If txtWynagrodzeniePotrącane.Text = "" Then
            txtWynagrodzeniePotrącane.Text = "0,00"
        Else
            ' Format applies the current culture's decimal separator. Under a comma culture,
            ' 1234,5 becomes 1234,50. The text can be converted here because TextChanged only lets
            ' through numbers or an empty string.
            txtWynagrodzeniePotrącane.Text = Format(CDbl(Convert.ToDouble(txtWynagrodzeniePotrącane.Text)), "0.00")
        End If

    End Sub

    Private Sub txtWynagrodzeniePotrącane_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzeniePotrącane.TextChanged

        ' An empty string is allowed through silently. Leave later turns it into "0,00".
        If txtWynagrodzeniePotrącane.Text = "" Then Exit Sub

        If Not IsNumeric(txtWynagrodzeniePotrącane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość wynagrodzenia musi być liczbą.")
            ' Clearing the box raises TextChanged again, and that call stops at the empty check
            ' above, so the message shows only once.
            txtWynagrodzeniePotrącane.Text = ""
            Exit Sub
        End If

        ' The parsed value goes into a shared field that WyliczenieWynagrodzeń and
        ' frmJedenDzieńPracy read, not into a local variable.
        Double.TryParse(txtWynagrodzeniePotrącane.Text, dblWynagrodzeniePotrącane)

        ' Accepted amounts are from 0 up to but not including 150000. For example, 149999,99
        ' passes and 150000 is rejected.
        If dblWynagrodzeniePotrącane < 0 Or dblWynagrodzeniePotrącane >= 150000 Then
            MsgBox("Nieprawidłowy zakres! Wartość wynagrodzenia musi być liczbą większą od 0 a mniejszą od 150.000 zł")
            txtWynagrodzeniePotrącane.Text = ""
            Exit Sub
        Else

            WyliczenieWynagrodzeń()

            ' A positive amount, or any amount the user enters on the shown window, also refreshes
            ' the one-day calculation.
            If dblWynagrodzeniePotrącane > 0 Or Visible Then
                frmJedenDzieńPracy.Wyliczenie()
            End If

            Exit Sub
        End If
    End Sub

    '2 TxB - sp. odliczane pozostałe ----------------------------------------------------------------------

    Private Sub txtWynagrodzenieNiepotrącane_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieNiepotrącane.Click
        txtWynagrodzenieNiepotrącane.Text = ""
    End Sub

    Private Sub txtWynagrodzenieNiepotrącane_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzenieNiepotrącane.Leave
        If txtWynagrodzenieNiepotrącane.Text = "" Then
            txtWynagrodzenieNiepotrącane.Text = "0,00"
        Else
            txtWynagrodzenieNiepotrącane.Text = Format(CDbl(Convert.ToDouble(txtWynagrodzenieNiepotrącane.Text)), "0.00")
        End If
    End Sub

    Private Sub txtWynagrodzenieNiepotrącane_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzenieNiepotrącane.TextChanged


        ' Same cycle as the deducted amount above, but this amount never triggers the one-day
        ' recalculation.
        If txtWynagrodzenieNiepotrącane.Text = "" Then Exit Sub

        If Not IsNumeric(txtWynagrodzenieNiepotrącane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość wynagrodzenia musi być liczbą.")
            txtWynagrodzenieNiepotrącane.Text = ""
            Exit Sub
        End If

        Double.TryParse(txtWynagrodzenieNiepotrącane.Text, dblWynagrodzenieNiepotrącane)

        If dblWynagrodzenieNiepotrącane < 0 Or dblWynagrodzenieNiepotrącane >= 150000 Then
            MsgBox("Nieprawidłowy zakres! Wartość wynagrodzenia musi być liczbą większą od 0 a mniejszą od 150.000 zł")
            ' Unlike the first box, a rejected value is replaced with "0,00" rather than emptied.
            ' That raises TextChanged again, and under a culture that reads it as zero, it stores
            ' 0 and recalculates.
            txtWynagrodzenieNiepotrącane.Text = "0,00"
            Exit Sub
        Else
            WyliczenieWynagrodzeń()
            Exit Sub
        End If

    End Sub

    '2 TxB - sp. odliczane pozostałe premie potrącane -----------------------------------------------------

    Private Sub txtPremiePotrącane_Click(sender As Object, e As EventArgs) Handles txtPremiePotrącane.Click
        ' Clearing on click matches the other amount boxes, so typing starts from an empty field.
        txtPremiePotrącane.Text = ""
    End Sub

End Class
