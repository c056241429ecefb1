' Computes a sick-benefit base for months 2 to 4. It uses the variable amounts typed on this form,
' plus fixed amounts, day counts, a leave box and a percentage read from frmSkładnikiMiesięczne.
' Each month's routine checks its input box, calls SumaZmienneZasiłek and works out insurance as
' amount × percentage / 100. If the leave box is checked it adds the fixed base, and it scales by
' days when fewer days were worked than scheduled. It then adds the actual benefit net of the same
' percentage, stores the results in the public per-month fields and the month's label, and colours
' the input boxes crimson when both wage and amount fall below insurance. Month 2 has only the
' function ZasiłekMiesiąc2, month 4 only a TextChanged handler, and month 3 has both with
' identical bodies, so a change to one month's rules has to be copied into every copy.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Variable wage per month; in this class it is only read by the red-field test, which compares
    ''' it with that month's insurance.
    ''' </summary>
    Public dblZmienneWynagrodzenieMiesiąc2 As Double
    Public dblZmienneWynagrodzenieMiesiąc3 As Double
    Public dblZmienneWynagrodzenieMiesiąc4 As Double

    ''' <summary>
    ''' Variable benefit amount parsed from the month's box. When the leave box is checked it also
    ''' holds the fixed base added on top, so it can differ from the box text.
    ''' </summary>
    Public dblZmienneZasiłekMiesiąc2 As Double
    Public dblZmienneZasiłekMiesiąc3 As Double
    Public dblZmienneZasiłekMiesiąc4 As Double

    ''' <summary>
    ''' Actual benefit parsed from its box, then overwritten with the amount left after the
    ''' percentage deduction, rounded to two decimals.
    ''' </summary>
    Public dblZmienneFaktycznyZasiłekMiesiąc2 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc3 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc4 As Double

    ''' <summary>
    ''' Insurance is the benefit amount times the month's percentage / 100, e.g. 3000 at 13.71 gives
    ''' 411.30. It is 0 when the amount is not above 0, because the percentage is then never read.
    ''' </summary>
    Public dblZmienneUbezpieczenieMiesiąc2 As Double
    Public dblZmienneUbezpieczenieMiesiąc3 As Double
    Public dblZmienneUbezpieczenieMiesiąc4 As Double

    ''' <summary>
    ''' Days worked, taken from the monthly form; an empty or unparsable box gives 0, which turns
    ''' off the day-proportional formula.
    ''' </summary>
    Public intDniPrzepracowaneMiesiąc2 As Integer
    Public intDniPrzepracowaneMiesiąc3 As Integer
    Public intDniPrzepracowaneMiesiąc4 As Integer

    ''' <summary>
    ''' Scheduled working days; the proportional formula applies only when days worked are above 0
    ''' and below this value.
    ''' </summary>
    Public intDniPracyMiesiąc2 As Integer
    Public intDniPracyMiesiąc3 As Integer
    Public intDniPracyMiesiąc4 As Integer

    ''' <summary>
    ''' The base shown in the month's label. It is 0 when no amount is above 0.
    ''' </summary>
    Public dblZmiennePodstawaZasiłekMiesiąc2 As Double
    ''' <summary>
    ''' Like month 2, these bases are assigned only inside the calculating branch, so when no amount
    ''' is above 0 they keep the value from the previous call.
    ''' </summary>
    Public dblZmiennePodstawaZasiłekMiesiąc3 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc4 As Double

    ''' <summary>
    ''' Unexcused days, subtracted from working days to give the multiplier of the daily rate in the
    ''' proportional formula.
    ''' </summary>
    Public intNieusprawiedliwione2 As Integer
    Public intNieusprawiedliwione3 As Integer
    Public intNieusprawiedliwione4 As Integer

    ''' <summary>
    ''' Each label shows that month's base as text formatted "0.00"; its colour turns red when the
    ''' base is negative.
    ''' </summary>
    Friend WithEvents lblZmienneZasiłekMiesiąc4 As Label
    Friend WithEvents lblZmienneZasiłekMiesiąc3 As Label
    Friend WithEvents lblZmienneZasiłekMiesiąc2 As Label

    ''' <summary>
    ''' Recalculates month 2 from scratch on every call and writes the base to
    ''' lblZmienneZasiłekMiesiąc2. It declares and assigns no return value, so it is used only for
    ''' its effects on fields, labels, colours and, with the leave box checked, the monthly form's
    ''' label.
    ''' </summary>
    Function ZasiłekMiesiąc2()
        ' Holds the deduction from the actual benefit, actual × percentage / 100, rounded to two
        ' decimals.
        Dim dblZmienneFaktycznyZasiłekMiesiąc2MinusUbezpieczenieMiesiąc2 As Double
        ' A local variable, so it starts at 0 on every call; Double.TryParse also leaves 0 when
        ' the text does not parse.
        Dim dblProcentZmienneFaktycznySkładnik As Double
        ' Fixed base read from the monthly form; it is added to the amount only when the leave box
        ' is checked.
        Dim dblZmiennePodstawaStałeZasiłekMiesiąc2 As Double
        ' An empty box passes untouched and later parses to 0; only non-empty, non-numeric text
        ' shows the message.
        If txtZmienneZasiłekMiesiąc2.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc2.Text) Then
            'Sprawdzenie, czy pole zawiera tylko liczby
            Dim Message$
            Message$ = "Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł"
            MsgBox(Message$)
            ' The rejected text is replaced so it does not stay on screen; the amount then parses
            ' as 0.
            txtZmienneZasiłekMiesiąc2.Text = "0,00"
        End If
        ' An empty wage box is filled before the sum runs, so this routine never leaves it blank.
        If txtZmienneWynagrodzenieMiesiąc2.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
        End If
        ' The sum runs after the boxes are reset above but before this month's amount, insurance
        ' and base are recomputed below.
        Call SumaZmienneZasiłek()
        ' TryParse stores 0 in the field on failure, so an empty box counts as an amount of 0.
        Double.TryParse(txtZmienneZasiłekMiesiąc2.Text, dblZmienneZasiłekMiesiąc2)
        If dblZmienneZasiłekMiesiąc2 > 0 Then
            ' The percentage is read only when the variable amount is above 0. Otherwise it stays
            ' 0 and no insurance is deducted here; the actual amount below reads it again.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcentZmienneFaktycznySkładnik)
        End If
        ' With amount 3000 and percentage 13.71: 3000 / 100 = 30, then 30 × 13.71 = 411.30.
        dblZmienneUbezpieczenieMiesiąc2 = dblZmienneZasiłekMiesiąc2 / 100
        dblZmienneUbezpieczenieMiesiąc2 = dblZmienneUbezpieczenieMiesiąc2 * dblProcentZmienneFaktycznySkładnik
        ' Parsed here only for the test below; the block parses it again before use.
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc2.Text, dblZmienneFaktycznyZasiłekMiesiąc2)
        ' The block runs if any one of the three is above 0; otherwise the base is 0,00.
        If dblZmienneZasiłekMiesiąc2 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc2 > 0 Or dblZmienneUbezpieczenieMiesiąc2 > 0 Then
            ' Empty or unparsable text gives 0, which fails the > 0 test on the next line and
            ' skips the addition.
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc2.Text, dblZmiennePodstawaStałeZasiłekMiesiąc2)
            'Jeżeli jest urlop lub inne sytuacje uprawniające do pełnego wynagrodzenia chorobowego, dodaj do podstawy stałe wynagrodzenie
            If (frmSkładnikiMiesięczne.chbUrlop2.Checked = True) And (dblZmiennePodstawaStałeZasiłekMiesiąc2 > 0) And (dblZmienneZasiłekMiesiąc2 > 0) Then
                ' The sum replaces the parsed amount in the public field, so later reads see it:
                ' amount 3000 with fixed 4000 becomes 7000, not the box value.
                dblZmienneZasiłekMiesiąc2 = dblZmienneZasiłekMiesiąc2 + dblZmiennePodstawaStałeZasiłekMiesiąc2
                'wyzeruj label, żeby podstawa miesiąca nie zostawała taka jak przed dopisaniem urlopu
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc2.Text = "0,00"
                ' Insurance is recomputed on the enlarged amount; at 13.71 percent, 7000 gives 70
                ' × 13.71 = 959.70.
                dblZmienneUbezpieczenieMiesiąc2 = dblZmienneZasiłekMiesiąc2 / 100
                dblZmienneUbezpieczenieMiesiąc2 = dblZmienneUbezpieczenieMiesiąc2 * dblProcentZmienneFaktycznySkładnik
            End If
            'Pobiera dni przepracowane w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text = "" Then
                ' An empty box is set to 0 directly; a non-numeric one also ends at 0 through
                ' TryParse.
                intDniPrzepracowaneMiesiąc2 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text, intDniPrzepracowaneMiesiąc2)
            End If
            ' Working and unexcused days become 0 when their boxes are empty or unparsable. With 0
            ' working days the proportional branch cannot run, because days worked must be below
            ' it.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text, intDniPracyMiesiąc2)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona2.Text, intNieusprawiedliwione2)
            'Jeżeli zsumowana suma(stałe+premia+nadgodzonie) jest większa lub równa ubezpieczeniu
            If dblZmienneZasiłekMiesiąc2 >= dblZmienneUbezpieczenieMiesiąc2 Then
                'Jeżeli dni przepracowane w miesiącu wpisane w formatce skłądników miesięcznych są większe od 0 ale mniejsze, niż dni pracy, wyliczanie proporcjonalnej podstawy zasiłku
                If (intDniPrzepracowaneMiesiąc2 > 0) And (intDniPrzepracowaneMiesiąc2 < intDniPracyMiesiąc2) Then
                    ' Example: amount 3000, insurance 411.30, 10 of 20 days worked and 2 unexcused
                    ' gives 2588.70 / 10 × 18 = 4659.66, a daily rate times the payable days.
                    ' Unexcused days above working days make the multiplier negative.
                    dblZmiennePodstawaZasiłekMiesiąc2 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2) / intDniPrzepracowaneMiesiąc2) * (intDniPracyMiesiąc2 - intNieusprawiedliwione2))
                Else
                    ' Used when no days were worked or entered, or when days worked reach or
                    ' exceed working days, e.g. 3000 − 411.30 = 2588.70 with no scaling.
                    dblZmiennePodstawaZasiłekMiesiąc2 = Convert.ToDouble(dblZmienneZasiłekMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2)
                End If
            Else
                ' Reached only for a negative amount or a percentage above 100; the base then
                ' comes from the actual benefit alone.
                dblZmiennePodstawaZasiłekMiesiąc2 = 0
            End If
            ' Both are read again. The percentage is read here even when the amount was 0, so
            ' inside this block the actual benefit is always reduced by it.
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc2.Text, dblZmienneFaktycznyZasiłekMiesiąc2)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcentZmienneFaktycznySkładnik)
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc2MinusUbezpieczenieMiesiąc2 = Format((dblZmienneFaktycznyZasiłekMiesiąc2 / 100) * dblProcentZmienneFaktycznySkładnik, "0.00")
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc2 = Format(dblZmienneFaktycznyZasiłekMiesiąc2 - dblZmienneFaktycznyZasiłekMiesiąc2MinusUbezpieczenieMiesiąc2, "0.00")
            ' Format returns text, which is converted back to Double under the current culture, so
            ' the deduction and the net actual are rounded to two decimals. Actual 1000 at 13.71
            ' gives 137.10 and 862.90, so the base is 4659.66 + 862.90 = 5522.56.
            dblZmiennePodstawaZasiłekMiesiąc2 = dblZmiennePodstawaZasiłekMiesiąc2 + dblZmienneFaktycznyZasiłekMiesiąc2
            ' The label shows the text rounded to two decimals, while the field keeps the
            ' unrounded sum.
            lblZmienneZasiłekMiesiąc2.Text = Format(dblZmiennePodstawaZasiłekMiesiąc2, "0.00")
        Else : lblZmienneZasiłekMiesiąc2.Text = "0,00"
        End If
        ' When none of the three amounts is above 0, the label shows 0,00 and the base is 0.
        If dblZmiennePodstawaZasiłekMiesiąc2 < 0 = True Then
            lblZmienneZasiłekMiesiąc2.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc2.ForeColor = Color.Black
        End If
        'czerwone pola jeżeli wynagr lub zasiłek niższe niż ubezpieczenie
        If dblZmienneWynagrodzenieMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 And dblZmienneZasiłekMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 Then
            ' Only enabled boxes turn crimson; disabled ones keep whatever colour they already
            ' had.
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then
                txtZmienneZasiłekMiesiąc2.BackColor = Color.Crimson
            End If
        Else
            ' Enabled boxes go back to white, and disabled ones to Color.Empty so the control
            ' falls back to its default background.
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.White
            Else : txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then
                txtZmienneZasiłekMiesiąc2.BackColor = Color.White
            Else : txtZmienneZasiłekMiesiąc2.BackColor = Color.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Runs on every text change of either the month-3 amount box or its actual-benefit box, so
    ''' editing either box recalculates the whole month with the same body as ZasiłekMiesiąc3.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc3.TextChanged, txtZmienneZasiłekMiesiąc3.TextChanged
        Dim dblZmienneFaktycznyZasiłekMiesiąc3MinusUbezpieczenieMiesiąc3 As Double
        Dim dblProcentZmienneFaktycznySkładnik As Double
        Dim dblZmiennePodstawaStałeZasiłekMiesiąc3 As Double
        If txtZmienneZasiłekMiesiąc3.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc3.Text) Then
            'Sprawdzenie, czy pole zawiera tylko liczby
            Dim Message$
            Message$ = "Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł"
            MsgBox(Message$)
            ' Setting the text raises TextChanged again, so this handler reruns in full with 0,00
            ' before the outer call continues.
            txtZmienneZasiłekMiesiąc3.Text = "0,00"
        End If
        ' Writing 0,00 to the wage box does not re-enter this handler, which is bound only to the
        ' two benefit boxes.
        If txtZmienneWynagrodzenieMiesiąc3.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        Call SumaZmienneZasiłek()
        Double.TryParse(txtZmienneZasiłekMiesiąc3.Text, dblZmienneZasiłekMiesiąc3)
        If dblZmienneZasiłekMiesiąc3 > 0 Then
            ' Percentage 8 on amount 2000 gives insurance 2000 / 100 × 8 = 160.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblProcentZmienneFaktycznySkładnik)
        End If
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneZasiłekMiesiąc3 / 100
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneUbezpieczenieMiesiąc3 * dblProcentZmienneFaktycznySkładnik
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc3.Text, dblZmienneFaktycznyZasiłekMiesiąc3)
        If dblZmienneZasiłekMiesiąc3 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc3 > 0 Or dblZmienneUbezpieczenieMiesiąc3 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc3.Text, dblZmiennePodstawaStałeZasiłekMiesiąc3)
            'Jeżeli jest urlop lub inne sytuacje uprawniające do pełnego wynagrodzenia chorobowego, dodaj do podstawy stałe wynagrodzenie
            If (frmSkładnikiMiesięczne.chbUrlop3.Checked = True) And (dblZmiennePodstawaStałeZasiłekMiesiąc3 > 0) And (dblZmienneZasiłekMiesiąc3 > 0) Then
                ' The fixed base is added only with the month-3 leave box checked, a fixed base
                ' above 0 and an amount above 0; insurance is then recomputed on the sum.
                dblZmienneZasiłekMiesiąc3 = dblZmienneZasiłekMiesiąc3 + dblZmiennePodstawaStałeZasiłekMiesiąc3
                'wyzeruj label, żeby podstawa miesiąca nie zostawała taka jak przed dopisaniem urlopu
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc3.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneZasiłekMiesiąc3 / 100
                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneUbezpieczenieMiesiąc3 * dblProcentZmienneFaktycznySkładnik
            End If
            'pobiera dni przepracowane w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text = "" Then
                ' An empty days-worked box means 0, which sends the calculation to the unscaled
                ' branch.
                intDniPrzepracowaneMiesiąc3 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text, intDniPrzepracowaneMiesiąc3)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text, intDniPracyMiesiąc3)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona3.Text, intNieusprawiedliwione3)
            'Jeżeli zsumowana suma(stałe+premia+nadgodzonie) jest większa lub równa ubezpieczeniu
            If dblZmienneZasiłekMiesiąc3 >= dblZmienneUbezpieczenieMiesiąc3 Then
                'Jeżeli dni przepracowane w miesiącu wpisane w formatce skłądników miesięcznych są większe od 0 ale mniejsze, niż dni pracy, wyliczanie proporcjonalnej podstawy zasiłku
                If (intDniPrzepracowaneMiesiąc3 > 0) And (intDniPrzepracowaneMiesiąc3 < intDniPracyMiesiąc3) Then
                    ' Example: (2000 − 160) / 8 days worked × (21 working − 1 unexcused) = 230 ×
                    ' 20 = 4600.
                    dblZmiennePodstawaZasiłekMiesiąc3 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3) / intDniPrzepracowaneMiesiąc3) * (intDniPracyMiesiąc3 - intNieusprawiedliwione3))
                Else
                    ' Without day scaling the base is the amount less insurance, 2000 − 160 = 1840
                    ' in the example above.
                    dblZmiennePodstawaZasiłekMiesiąc3 = Convert.ToDouble(dblZmienneZasiłekMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc3 = 0
            End If
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc3.Text, dblZmienneFaktycznyZasiłekMiesiąc3)
            ' The percentage is re-read unconditionally, so an actual benefit entered alone, with
            ' amount 0, is still reduced by it.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblProcentZmienneFaktycznySkładnik)
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc3MinusUbezpieczenieMiesiąc3 = Format((dblZmienneFaktycznyZasiłekMiesiąc3 / 100) * dblProcentZmienneFaktycznySkładnik, "0.00")
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc3 = Format(dblZmienneFaktycznyZasiłekMiesiąc3 - dblZmienneFaktycznyZasiłekMiesiąc3MinusUbezpieczenieMiesiąc3, "0.00")
            ' Actual 500 at 8 percent gives a deduction of 40.00 and a net of 460.00, so the base
            ' becomes 4600 + 460 = 5060.
            dblZmiennePodstawaZasiłekMiesiąc3 = dblZmiennePodstawaZasiłekMiesiąc3 + dblZmienneFaktycznyZasiłekMiesiąc3
            lblZmienneZasiłekMiesiąc3.Text = Format(dblZmiennePodstawaZasiłekMiesiąc3, "0.00")
        Else : lblZmienneZasiłekMiesiąc3.Text = "0,00"
        End If
        ' Reads the base field, which keeps its earlier value when the else branch above ran.
        If dblZmiennePodstawaZasiłekMiesiąc3 < 0 = True Then
            lblZmienneZasiłekMiesiąc3.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc3.ForeColor = Color.Black
        End If
        'czerwone pola jeżeli wynagr lub zasiłek niższe niż ubezpieczenie
        If dblZmienneWynagrodzenieMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 And dblZmienneZasiłekMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 Then
            If txtZmienneWynagrodzenieMiesiąc3.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc3.Enabled = True Then
                txtZmienneZasiłekMiesiąc3.BackColor = Color.Crimson
            End If
        Else
            If txtZmienneWynagrodzenieMiesiąc3.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.White
            Else : txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc3.Enabled = True Then
                txtZmienneZasiłekMiesiąc3.BackColor = Color.White
            Else : txtZmienneZasiłekMiesiąc3.BackColor = Color.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as the month-3 handler, callable without a text change; both bodies have to
    ''' change together to give the same base.
    ''' </summary>
    Function ZasiłekMiesiąc3()
        Dim dblZmienneFaktycznyZasiłekMiesiąc3MinusUbezpieczenieMiesiąc3 As Double
        Dim dblProcentZmienneFaktycznySkładnik As Double
        Dim dblZmiennePodstawaStałeZasiłekMiesiąc3 As Double
        If txtZmienneZasiłekMiesiąc3.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc3.Text) Then
            'Sprawdzenie, czy pole zawiera tylko liczby
            Dim Message$
            Message$ = "Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł"
            MsgBox(Message$)
            ' Changing the text here raises the month-3 TextChanged handler, which recalculates
            ' the month before this function continues.
            txtZmienneZasiłekMiesiąc3.Text = "0,00"
        End If
        If txtZmienneWynagrodzenieMiesiąc3.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        Call SumaZmienneZasiłek()
        Double.TryParse(txtZmienneZasiłekMiesiąc3.Text, dblZmienneZasiłekMiesiąc3)
        If dblZmienneZasiłekMiesiąc3 > 0 Then
            ' Without this read the percentage stays 0, so insurance is 0 whenever the amount is
            ' not above 0.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblProcentZmienneFaktycznySkładnik)
        End If
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneZasiłekMiesiąc3 / 100
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneUbezpieczenieMiesiąc3 * dblProcentZmienneFaktycznySkładnik
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc3.Text, dblZmienneFaktycznyZasiłekMiesiąc3)
        If dblZmienneZasiłekMiesiąc3 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc3 > 0 Or dblZmienneUbezpieczenieMiesiąc3 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc3.Text, dblZmiennePodstawaStałeZasiłekMiesiąc3)
            'Jeżeli jest urlop lub inne sytuacje uprawniające do pełnego wynagrodzenia chorobowego, dodaj do podstawy stałe wynagrodzenie
            If (frmSkładnikiMiesięczne.chbUrlop3.Checked = True) And (dblZmiennePodstawaStałeZasiłekMiesiąc3 > 0) And (dblZmienneZasiłekMiesiąc3 > 0) Then
                ' The enlarged amount is what the red-field test compares at the end, not the
                ' value in the box.
                dblZmienneZasiłekMiesiąc3 = dblZmienneZasiłekMiesiąc3 + dblZmiennePodstawaStałeZasiłekMiesiąc3
                'wyzeruj label, żeby podstawa miesiąca nie zostawała taka jak przed dopisaniem urlopu
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc3.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneZasiłekMiesiąc3 / 100
                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneUbezpieczenieMiesiąc3 * dblProcentZmienneFaktycznySkładnik
            End If
            'Pobiera dni przepracowane w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text = "" Then
                intDniPrzepracowaneMiesiąc3 = 0
            Else
                ' A non-numeric days-worked text also ends at 0, because TryParse stores 0 on
                ' failure.
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text, intDniPrzepracowaneMiesiąc3)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text, intDniPracyMiesiąc3)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona3.Text, intNieusprawiedliwione3)
            'Jeżeli zsumowana suma(stałe+premia+nadgodzonie) jest większa lub równa ubezpieczeniu
            If dblZmienneZasiłekMiesiąc3 >= dblZmienneUbezpieczenieMiesiąc3 Then
                'Jeżeli dni przepracowane w miesiącu wpisane w formatce skłądników miesięcznych są większe od 0 ale mniejsze, niż dni pracy, wyliczanie proporcjonalnej podstawy zasiłku
                If (intDniPrzepracowaneMiesiąc3 > 0) And (intDniPrzepracowaneMiesiąc3 < intDniPracyMiesiąc3) Then
                    ' The division is by days worked, which the enclosing test guarantees is at
                    ' least 1.
                    dblZmiennePodstawaZasiłekMiesiąc3 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3) / intDniPrzepracowaneMiesiąc3) * (intDniPracyMiesiąc3 - intNieusprawiedliwione3))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc3 = Convert.ToDouble(dblZmienneZasiłekMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3)
                End If
            Else
                ' The zero is replaced by the net actual benefit a few steps later, so the label
                ' can still show a positive base.
                dblZmiennePodstawaZasiłekMiesiąc3 = 0
            End If
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc3.Text, dblZmienneFaktycznyZasiłekMiesiąc3)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblProcentZmienneFaktycznySkładnik)
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc3MinusUbezpieczenieMiesiąc3 = Format((dblZmienneFaktycznyZasiłekMiesiąc3 / 100) * dblProcentZmienneFaktycznySkładnik, "0.00")
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc3 = Format(dblZmienneFaktycznyZasiłekMiesiąc3 - dblZmienneFaktycznyZasiłekMiesiąc3MinusUbezpieczenieMiesiąc3, "0.00")
            ' The base is the day-scaled net amount plus the net actual benefit, rounded only in
            ' the label text.
            dblZmiennePodstawaZasiłekMiesiąc3 = dblZmiennePodstawaZasiłekMiesiąc3 + dblZmienneFaktycznyZasiłekMiesiąc3
            lblZmienneZasiłekMiesiąc3.Text = Format(dblZmiennePodstawaZasiłekMiesiąc3, "0.00")
        Else : lblZmienneZasiłekMiesiąc3.Text = "0,00"
        End If
        If dblZmiennePodstawaZasiłekMiesiąc3 < 0 = True Then
            lblZmienneZasiłekMiesiąc3.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc3.ForeColor = Color.Black
        End If
        'czerwone pola jeżeli wynagr lub zasiłek niższe niż ubezpieczenie
        If dblZmienneWynagrodzenieMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 And dblZmienneZasiłekMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 Then
            If txtZmienneWynagrodzenieMiesiąc3.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc3.Enabled = True Then
                txtZmienneZasiłekMiesiąc3.BackColor = Color.Crimson
            End If
        Else
            If txtZmienneWynagrodzenieMiesiąc3.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.White
            Else : txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc3.Enabled = True Then
                txtZmienneZasiłekMiesiąc3.BackColor = Color.White
            Else : txtZmienneZasiłekMiesiąc3.BackColor = Color.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Handles month 4 on every text change of its amount box or actual-benefit box, with the same
    ''' steps as the month-3 handler.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc4.TextChanged, txtZmienneZasiłekMiesiąc4.TextChanged
        Dim dblZmienneFaktycznyZasiłekMiesiąc4MinusUbezpieczenieMiesiąc4 As Double
        Dim dblProcentZmienneFaktycznySkładnik As Double
        Dim dblZmiennePodstawaStałeZasiłekMiesiąc4 As Double
        If txtZmienneZasiłekMiesiąc4.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc4.Text) Then
            'Sprawdzenie, czy pole zawiera tylko liczby
            Dim Message$
            Message$ = "Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł"
            MsgBox(Message$)
            ' Resetting the text re-enters this handler, which recalculates with 0,00 before the
            ' outer run goes on.
            txtZmienneZasiłekMiesiąc4.Text = "0,00"
        End If
        If txtZmienneWynagrodzenieMiesiąc4.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        Call SumaZmienneZasiłek()
        Double.TryParse(txtZmienneZasiłekMiesiąc4.Text, dblZmienneZasiłekMiesiąc4)
        If dblZmienneZasiłekMiesiąc4 > 0 Then
            ' A percentage read only for a positive amount; at 10 percent, amount 2500 gives
            ' insurance 250.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblProcentZmienneFaktycznySkładnik)
        End If
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneZasiłekMiesiąc4 / 100
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblProcentZmienneFaktycznySkładnik
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc4.Text, dblZmienneFaktycznyZasiłekMiesiąc4)
        If dblZmienneZasiłekMiesiąc4 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc4 > 0 Or dblZmienneUbezpieczenieMiesiąc4 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc4.Text, dblZmiennePodstawaStałeZasiłekMiesiąc4)
            'Jeżeli jest urlop lub inne sytuacje uprawniające do pełnego wynagrodzenia chorobowego, dodaj do podstawy stałe wynagrodzenie
            If (frmSkładnikiMiesięczne.chbUrlop4.Checked = True) And (dblZmiennePodstawaStałeZasiłekMiesiąc4 > 0) And (dblZmienneZasiłekMiesiąc4 > 0) Then
                ' Adding the fixed base, e.g. 2500 + 3500 = 6000, raises insurance at 10 percent
                ' to 600.
                dblZmienneZasiłekMiesiąc4 = dblZmienneZasiłekMiesiąc4 + dblZmiennePodstawaStałeZasiłekMiesiąc4
                'wyzeruj label, żeby podstawa miesiąca nie zostawała taka jak przed dopisaniem urlopu
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc4.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneZasiłekMiesiąc4 / 100
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblProcentZmienneFaktycznySkładnik
            End If
            'Pobiera dni przepracowane w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text = "" Then
                intDniPrzepracowaneMiesiąc4 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text, intDniPrzepracowaneMiesiąc4)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text, intDniPracyMiesiąc4)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona4.Text, intNieusprawiedliwione4)
            'Jeżeli zsumowana suma(stałe+premia+nadgodzonie) jest większa lub równa ubezpieczeniu
            If dblZmienneZasiłekMiesiąc4 >= dblZmienneUbezpieczenieMiesiąc4 Then
                'Jeżeli dni przepracowane w miesiącu wpisane w formatce skłądników miesięcznych są większe od 0 ale mniejsze, niż dni pracy, wyliczanie proporcjonalnej podstawy zasiłku
                If (intDniPrzepracowaneMiesiąc4 > 0) And (intDniPrzepracowaneMiesiąc4 < intDniPracyMiesiąc4) Then
                    ' Example: (6000 − 600) / 15 days worked × (22 working − 0 unexcused) = 360 ×
                    ' 22 = 7920.
                    dblZmiennePodstawaZasiłekMiesiąc4 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4) / intDniPrzepracowaneMiesiąc4) * (intDniPracyMiesiąc4 - intNieusprawiedliwione4))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc4 = Convert.ToDouble(dblZmienneZasiłekMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc4 = 0
            End If
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc4.Text, dblZmienneFaktycznyZasiłekMiesiąc4)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblProcentZmienneFaktycznySkładnik)
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc4MinusUbezpieczenieMiesiąc4 = Format((dblZmienneFaktycznyZasiłekMiesiąc4 / 100) * dblProcentZmienneFaktycznySkładnik, "0.00")
            'Od faktycznego zasiłku odjęcie ubezpieczenia i pomnożenie wyniku przez wprowadzony procent składki
            dblZmienneFaktycznyZasiłekMiesiąc4 = Format(dblZmienneFaktycznyZasiłekMiesiąc4 - dblZmienneFaktycznyZasiłekMiesiąc4MinusUbezpieczenieMiesiąc4, "0.00")
            ' Actual 800 at 10 percent leaves a net of 720.00, so the base is 7920 + 720 = 8640.
            dblZmiennePodstawaZasiłekMiesiąc4 = dblZmiennePodstawaZasiłekMiesiąc4 + dblZmienneFaktycznyZasiłekMiesiąc4
            lblZmienneZasiłekMiesiąc4.Text = Format(dblZmiennePodstawaZasiłekMiesiąc4, "0.00")
        Else : lblZmienneZasiłekMiesiąc4.Text = "0,00"
        End If
        ' A negative base, e.g. from unexcused days above working days, shows in red; zero and
        ' positive bases show in black.
        If dblZmiennePodstawaZasiłekMiesiąc4 < 0 = True Then
            lblZmienneZasiłekMiesiąc4.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc4.ForeColor = Color.Black
        End If
        'czerwone pola jeżeli wynagr lub zasiłek niższe niż ubezpieczenie
        If dblZmienneWynagrodzenieMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 And dblZmienneZasiłekMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 Then
            If txtZmienneWynagrodzenieMiesiąc4.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc4.BackColor = Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc4.Enabled = True Then
                txtZmienneZasiłekMiesiąc4.BackColor = Color.Crimson
            End If
        Else
            ' When the boxes are not flagged, the colours are reset on every run, so a box that
            ' was crimson goes back to white or default.
            If txtZmienneWynagrodzenieMiesiąc4.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc4.BackColor = Color.White
            Else : txtZmienneWynagrodzenieMiesiąc4.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc4.Enabled = True Then
                txtZmienneZasiłekMiesiąc4.BackColor = Color.White
            Else : txtZmienneZasiłekMiesiąc4.BackColor = Color.Empty
            End If
        End If
    End Sub
End Class
