' Collects quarterly wage and benefit components on a secondary form and passes their sums and
' per-month averages back to the main calculator form. On load, Decyzja fills the hire caption
' from either the main form's hire checkbox or its hire date picker. PrzygotowaniePól enables or
' zeroes the benefit and wage input boxes according to the day counts shown on the main form. On
' save, ZapiszZamknij reads two summed bases and a month count from this form's labels and writes
' sums, month counts and averages into the main form's labels. It also relabels the main form's
' button, and the form is then hidden rather than closed.
Imports Microsoft.VisualBasic.ControlChars
Imports Kalkulator_Wynagrodzeń_Chorobowych.frmKalkulatorWynagrodzeń

Partial Public Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so Handles clauses can bind to their events; controls
    ''' sharing a numeric suffix from 1 to 4 belong to the same numbered set.
    ''' </summary>
    Friend WithEvents txtWynagrodzeniePrzyjmowane2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekPrzyjmowane1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzeniePrzyjmowane1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblDataZatrudnieniaPracownikaText As System.Windows.Forms.Label
    Friend WithEvents lblMiesięcy1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMiesięcy4 As System.Windows.Forms.Label
    Friend WithEvents lblMiesięcy3 As System.Windows.Forms.Label
    Friend WithEvents lblMiesięcy2 As System.Windows.Forms.Label
    Friend WithEvents btnZasiłekPrzelicz4 As System.Windows.Forms.Button
    Friend WithEvents btnWynagrodzeniePrzelicz4 As System.Windows.Forms.Button
    Friend WithEvents btnZasiłekPrzelicz3 As System.Windows.Forms.Button
    Friend WithEvents btnWynagrodzeniePrzelicz3 As System.Windows.Forms.Button
    Friend WithEvents btnZasiłekPrzelicz2 As System.Windows.Forms.Button
    Friend WithEvents btnWynagrodzeniePrzelicz2 As System.Windows.Forms.Button
    Friend WithEvents btnZasiłekPrzelicz1 As System.Windows.Forms.Button
    Friend WithEvents btnWynagrodzeniePrzelicz1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Publishing runs before hiding, so the main form already shows the new values when this form
    ''' disappears. Because the form is only hidden, not disposed, the entered values survive until
    ''' it is shown again.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZapiszZamknij.Click
        ZapiszZamknij()
        Me.Hide()
    End Sub

    Public Function ZapiszZamknij()
        Me.Visible = False

        ' A failed TryParse leaves 0, so an empty or non-numeric sum label counts as a zero base.
        Double.TryParse(lblPodstawaWynagrodzeńKwartalna.Text, dblPodstawaWynagrodzeńKwartalna)
        frmKalkulatorWynagrodzeń.lblSumaskładnikówKwartalnychWynagrodzenia.Text = dblPodstawaWynagrodzeńKwartalna.ToString("n2")
        Integer.TryParse(lblIlośćMiesięcyDoŚredniej.Text, intIlośćMiesięcy)
        ' The main form shows the month count only when the wage sum is positive. Otherwise it
        ' shows "0", although intIlośćMiesięcy itself is unchanged and is still used for the
        ' division below.
        If dblPodstawaWynagrodzeńKwartalna > 0 Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Text = intIlośćMiesięcy.ToString("n0")
        Else : frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Text = "0"
        End If
        ' Dividing a Double by zero yields Infinity or NaN rather than an exception, so zero
        ' months forces the base to 0. Otherwise the quotient passes through text and TryParse
        ' back into the same variable; for example, a sum of 3000 over 3 months gives 1000.
        If intIlośćMiesięcy = 0 Then
            dblPodstawaWynagrodzeńKwartalna = 0
        Else : Double.TryParse(dblPodstawaWynagrodzeńKwartalna / intIlośćMiesięcy, dblPodstawaWynagrodzeńKwartalna)
        End If
        frmKalkulatorWynagrodzeń.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Text = dblPodstawaWynagrodzeńKwartalna.ToString("n2")

        ' Repeats the wage steps for the benefit base, reusing the month count parsed for wages
        ' rather than reading it again.
        Double.TryParse(lblPodstawaZasiłkówKwartalna.Text, dblPodstawaZasiłkówKwartalna)
        frmKalkulatorWynagrodzeń.lblSumaSkładnikówKwartalnychZasiłki.Text = dblPodstawaZasiłkówKwartalna.ToString("n2")
        If dblPodstawaZasiłkówKwartalna > 0 Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Text = intIlośćMiesięcy.ToString("n0")
        Else : frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Text = "0"
        End If
        If intIlośćMiesięcy = 0 Then
            dblPodstawaZasiłkówKwartalna = 0
        Else : Double.TryParse(dblPodstawaZasiłkówKwartalna / intIlośćMiesięcy, dblPodstawaZasiłkówKwartalna)
        End If
        frmKalkulatorWynagrodzeń.lblKwartalnaPodstawaŚwiadczeńZasiłki.Text = dblPodstawaZasiłkówKwartalna.ToString("n2")

        ' The test uses the averages, not the sums, so zero months gives the entry caption even
        ' when both sums are nonzero. A positive average on either side switches the caption to
        ' edit.
        If dblPodstawaWynagrodzeńKwartalna > 0 Or dblPodstawaZasiłkówKwartalna > 0 Then
            frmKalkulatorWynagrodzeń.btnSkładnikiKwartalne.Text = "Edytuj dane składników kwartalnych"
        Else
            frmKalkulatorWynagrodzeń.btnSkładnikiKwartalne.Text = "Wprowadź dane składników kwartalnych"
        End If
    End Function

    ''' <summary>
    ''' Load fires only before the first display, and the form is hidden rather than closed. Later
    ''' showings therefore do not rerun Decyzja through this handler.
    ''' </summary>
    Private Sub frmSkładnikiKwartalne_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Decyzja()
    End Sub

    Public Function PrzygotowaniePól()
        Dim intDni100 As Integer
        Dim intDni80 As Integer
        Dim intDni70 As Integer
        Dim intDni50 As Integer

        ' A failed parse gives 0, so a day label that is not a number counts as having no days.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, intDni70)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, intDni80)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, intDni100)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, intDni50)
        ' The benefit inputs are disabled and zeroed only when all four counts are zero; any
        ' nonzero count enables all eight. Enabling them does not restore texts that were zeroed
        ' earlier.
        If intDni70 = 0 And intDni80 = 0 And intDni100 = 0 And intDni50 = 0 Then
            txtZasiłekUzupełniane1.Enabled = False
            txtZasiłekUzupełniane2.Enabled = False
            txtZasiłekUzupełniane3.Enabled = False
            txtZasiłekUzupełniane4.Enabled = False
            txtZasiłekPrzyjmowane1.Enabled = False
            txtZasiłekPrzyjmowane2.Enabled = False
            txtZasiłekPrzyjmowane3.Enabled = False
            txtZasiłekPrzyjmowane4.Enabled = False
            txtZasiłekUzupełniane1.Text = "0,00"
            txtZasiłekUzupełniane2.Text = "0,00"
            txtZasiłekUzupełniane3.Text = "0,00"
            txtZasiłekUzupełniane4.Text = "0,00"
            txtZasiłekPrzyjmowane1.Text = "0,00"
            txtZasiłekPrzyjmowane2.Text = "0,00"
            txtZasiłekPrzyjmowane3.Text = "0,00"
            txtZasiłekPrzyjmowane4.Text = "0,00"
            ' The computed base labels are reset as well, so they agree with the zeroed inputs.
            lblPodstawaZasiłek1.Text = "0,00"
            lblPodstawaZasiłek2.Text = "0,00"
            lblPodstawaZasiłek3.Text = "0,00"
            lblPodstawaZasiłek4.Text = "0,00"
        Else
            txtZasiłekUzupełniane1.Enabled = True
            txtZasiłekUzupełniane2.Enabled = True
            txtZasiłekUzupełniane3.Enabled = True
            txtZasiłekUzupełniane4.Enabled = True
            txtZasiłekPrzyjmowane1.Enabled = True
            txtZasiłekPrzyjmowane2.Enabled = True
            txtZasiłekPrzyjmowane3.Enabled = True
            txtZasiłekPrzyjmowane4.Enabled = True
        End If
        ' intDni80 and intDni100 are overwritten here with the wage day counts. The 70 and 50
        ' counts play no part in the wage decision.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, intDni80)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, intDni100)
        If intDni80 = 0 And intDni100 = 0 Then
            txtWynagrodzenieUzupełniane1.Enabled = False
            txtWynagrodzenieUzupełniane2.Enabled = False
            txtWynagrodzenieUzupełniane3.Enabled = False
            txtWynagrodzenieUzupełniane4.Enabled = False
            txtWynagrodzeniePrzyjmowane1.Enabled = False
            txtWynagrodzeniePrzyjmowane2.Enabled = False
            txtWynagrodzeniePrzyjmowane3.Enabled = False
            txtWynagrodzeniePrzyjmowane4.Enabled = False
            txtWynagrodzenieUzupełniane1.Text = "0,00"
            txtWynagrodzenieUzupełniane2.Text = "0,00"
            txtWynagrodzenieUzupełniane3.Text = "0,00"
            txtWynagrodzenieUzupełniane4.Text = "0,00"
            txtWynagrodzeniePrzyjmowane1.Text = "0,00"
            txtWynagrodzeniePrzyjmowane2.Text = "0,00"
            txtWynagrodzeniePrzyjmowane3.Text = "0,00"
            txtWynagrodzeniePrzyjmowane4.Text = "0,00"
            lblPodstawaWynagrodzenie1.Text = "0,00"
            lblPodstawaWynagrodzenie2.Text = "0,00"
            lblPodstawaWynagrodzenie3.Text = "0,00"
            lblPodstawaWynagrodzenie4.Text = "0,00"
        Else
            txtWynagrodzenieUzupełniane1.Enabled = True
            txtWynagrodzenieUzupełniane2.Enabled = True
            txtWynagrodzenieUzupełniane3.Enabled = True
            txtWynagrodzenieUzupełniane4.Enabled = True
            txtWynagrodzeniePrzyjmowane1.Enabled = True
            txtWynagrodzeniePrzyjmowane2.Enabled = True
            txtWynagrodzeniePrzyjmowane3.Enabled = True
            txtWynagrodzeniePrzyjmowane4.Enabled = True
        End If
    End Function

    Public Function Decyzja()
        Dim intMiesiąc As Integer
        Dim strMiesiąc As String
        ' A checked hire checkbox uses its own caption text. Otherwise the caption is built from
        ' the hire date picker, and a different quarter routine runs.
        If frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True Then
            UstalKwartal()
            lblDataZatrudnieniaPracownikaText.Text = frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Text
        Else
            UstalKwartałKrótki()
            ' Month returns 1 to 12, so exactly one case assigns strMiesiąc. The names are
            ' genitive forms because they follow the day number.
            intMiesiąc = Month(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
            Select Case intMiesiąc
                Case 1
                    strMiesiąc = "stycznia"
                Case 2
                    strMiesiąc = "lutego"
                Case 3
                    strMiesiąc = "marca"
                Case 4
                    strMiesiąc = "kwietnia"
                Case 5
                    strMiesiąc = "maja"
                Case 6
                    strMiesiąc = "czerwca"
                Case 7
                    strMiesiąc = "lipca"
                Case 8
                    strMiesiąc = "sierpnia"
                Case 9
                    strMiesiąc = "września"
                Case 10
                    strMiesiąc = "października"
                Case 11
                    strMiesiąc = "listopada"
                Case 12
                    strMiesiąc = "grudnia"
            End Select
            ' For example, day 5 of month 3 reads "Pracownik zatrudniony w dniu 5 marca" followed
            ' by the year.
            lblDataZatrudnieniaPracownikaText.Text = "Pracownik zatrudniony w dniu " & DateAndTime.Day(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value) & " " & strMiesiąc & " " & Year(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
        End If

    End Function
End Class
