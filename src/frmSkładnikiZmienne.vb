' Form for entering each month's variable pay and benefit amounts, and turning them into a
' per-month base after the insurance percentage. On load it copies month names from the
' monthly-components form, disables months not ticked there, and fills empty inputs with "0,00".
' It then switches the benefit and pay inputs on or off according to the day counts shown on the
' pay-calculator form. A TextChanged handler for month 1 recomputes the base whenever the variable
' or actual pay box changes. It reads the percentage, fixed pay, leave box and day counts from the
' monthly-components form, and writes the result into a label. The handler also keeps its
' intermediate values in class-level fields shared with the rest of the partial class.
Partial Public Class frmSkładnikiZmienne
    Inherits Form


    ''' <summary>
    ''' Builds the initial state in a fixed order: labels, month groups, blank-to-zero fill, then
    ''' the benefit and pay switches, so the later switches override whatever the fill wrote.
    ''' </summary>
    Private Sub frmSkładnikiZmienne_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'skopiuj nazwy miesięcy z formularza frmSkładniki
        lblMiesiąc1.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc1.Text
        lblMiesiąc2.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc2.Text
        lblMiesiąc3.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc3.Text
        lblMiesiąc4.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc4.Text
        lblMiesiąc5.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc5.Text
        lblMiesiąc6.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc6.Text
        lblMiesiąc7.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc7.Text
        lblMiesiąc8.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc8.Text
        lblMiesiąc9.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc9.Text
        lblMiesiąc10.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc10.Text
        lblMiesiąc11.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc11.Text
        lblMiesiąc12.Text = My.Forms.frmSkładnikiMiesięczne.lblMiesiąc12.Text

        'jeżęli Checkboxy z formularza frmSkładnikiMiesięczne.chxMiesiąc nie sa zaznaczone to pola w grupach Wynagrodzenie i Zasilek będą nieaktywne
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc1.Checked = False Then grbZmienneMiesiąc1.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc2.Checked = False Then grbZmienneMiesiąc2.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc3.Checked = False Then grbZmienneMiesiąc3.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc4.Checked = False Then grbZmienneMiesiąc4.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc5.Checked = False Then grbZmienneMiesiąc5.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc6.Checked = False Then grbZmienneMiesiąc6.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc7.Checked = False Then grbZmienneMiesiąc7.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc8.Checked = False Then grbZmienneMiesiąc8.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc9.Checked = False Then grbZmienneMiesiąc9.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc10.Checked = False Then grbZmienneMiesiąc10.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc11.Checked = False Then grbZmienneMiesiąc11.Enabled = False
        If My.Forms.frmSkładnikiMiesięczne.chbMiesiąc12.Checked = False Then grbZmienneMiesiąc12.Enabled = False

        'Dla wszystkich kontrolek im nadaj wartośc 0.00 jeżeli w kontrolce nic nie ma
        For Each ctrWynagrodzenie As Control In Me.Controls
            ' The loop reaches only TextBoxes that are children of a child of a top-level
            ' GroupBox; a TextBox placed directly in a GroupBox, or nested deeper, keeps its empty
            ' text.
            If ctrWynagrodzenie.GetType Is GetType(GroupBox) Then
                For Each ctrElement As Control In ctrWynagrodzenie.Controls
                    For Each ctrKontrolka As Control In ctrElement.Controls
                        If ctrKontrolka.GetType Is GetType(TextBox) Then
                            If CType(ctrKontrolka, TextBox).Text = "" Then
                                ' Changing Text here raises TextChanged, so for the month-1
                                ' variable or actual pay box this already runs the calculation
                                ' handler below during Load.
                                CType(ctrKontrolka, TextBox).Text = "0,00"
                            End If
                        End If
                    Next
                Next
            End If
        Next


        'Deklaracja zmiennych
        Dim intDniZasiłkuChorobowego70 As Integer
        ' Locals start at 0, and Integer.TryParse also yields 0 when a label's text is not a whole
        ' number, so an unreadable label counts as zero days.
        Dim intDniZasiłkuChorobowego80 As Integer
        Dim intDniZasiłkuChorobowego100 As Integer
        Dim intDniWynagrodzeniaChorobowego80 As Integer
        Dim intDniWynagrodzeniaChorobowego100 As Integer

        'Przekaz dane z formularza frmKalkulatorWynagrodzen do zmiennej
        Integer.TryParse(My.Forms.frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, intDniZasiłkuChorobowego70)
        Integer.TryParse(My.Forms.frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, intDniZasiłkuChorobowego80)
        Integer.TryParse(My.Forms.frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, intDniZasiłkuChorobowego100)

        'Jeżeli wszystkie zmienne sa rowne 0 to pola przeznaczone na zasiłek będą nieaktywne
        If intDniZasiłkuChorobowego70 = 0 And intDniZasiłkuChorobowego80 = 0 And intDniZasiłkuChorobowego100 = 0 Then
            ' Reached only when all three benefit day counts are zero; VB's And evaluates every
            ' comparison, which is harmless here since none has side effects.
            txtZmienneZasiłekMiesiąc1.Enabled = False
            txtZmienneZasiłekMiesiąc2.Enabled = False
            txtZmienneZasiłekMiesiąc3.Enabled = False
            txtZmienneZasiłekMiesiąc4.Enabled = False
            txtZmienneZasiłekMiesiąc5.Enabled = False
            txtZmienneZasiłekMiesiąc6.Enabled = False
            txtZmienneZasiłekMiesiąc7.Enabled = False
            txtZmienneZasiłekMiesiąc8.Enabled = False
            txtZmienneZasiłekMiesiąc9.Enabled = False
            txtZmienneZasiłekMiesiąc10.Enabled = False
            txtZmienneZasiłekMiesiąc11.Enabled = False
            txtZmienneZasiłekMiesiąc12.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc1.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc2.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc3.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc4.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc5.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc6.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc7.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc8.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc9.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc10.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc11.Enabled = False
            txtZmienneFaktycznyZasiłekMiesiąc12.Enabled = False
            txtZmienneZasiłekMiesiąc1.Text = "0,00"
            txtZmienneZasiłekMiesiąc2.Text = "0,00"
            txtZmienneZasiłekMiesiąc3.Text = "0,00"
            txtZmienneZasiłekMiesiąc4.Text = "0,00"
            txtZmienneZasiłekMiesiąc5.Text = "0,00"
            txtZmienneZasiłekMiesiąc6.Text = "0,00"
            txtZmienneZasiłekMiesiąc7.Text = "0,00"
            txtZmienneZasiłekMiesiąc8.Text = "0,00"
            txtZmienneZasiłekMiesiąc9.Text = "0,00"
            txtZmienneZasiłekMiesiąc10.Text = "0,00"
            txtZmienneZasiłekMiesiąc11.Text = "0,00"
            txtZmienneZasiłekMiesiąc12.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc2.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc3.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc4.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc5.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc6.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc7.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc8.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc9.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc10.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc11.Text = "0,00"
            txtZmienneFaktycznyZasiłekMiesiąc12.Text = "0,00"

            ' These labels are zeroed directly because nothing in this branch recomputes them from
            ' the cleared inputs.
            lblZmienneZasiłekMiesiąc1.Text = "0,00"
            lblZmienneZasiłekMiesiąc2.Text = "0,00"
            lblZmienneZasiłekMiesiąc3.Text = "0,00"
            lblZmienneZasiłekMiesiąc4.Text = "0,00"
            lblZmienneZasiłekMiesiąc5.Text = "0,00"
            lblZmienneZasiłekMiesiąc6.Text = "0,00"
            lblZmienneZasiłekMiesiąc7.Text = "0,00"
            lblZmienneZasiłekMiesiąc8.Text = "0,00"
            lblZmienneZasiłekMiesiąc9.Text = "0,00"
            lblZmienneZasiłekMiesiąc10.Text = "0,00"
            lblZmienneZasiłekMiesiąc11.Text = "0,00"
            lblZmienneZasiłekMiesiąc12.Text = "0,00"

            '--------------------------------------------------------------------------------------------
        Else
            ' Enabling a TextBox whose month GroupBox was disabled above still leaves it unusable,
            ' because a WinForms child reports Enabled as False while its parent is disabled.
            txtZmienneZasiłekMiesiąc1.Enabled = True
            txtZmienneZasiłekMiesiąc2.Enabled = True
            txtZmienneZasiłekMiesiąc3.Enabled = True
            txtZmienneZasiłekMiesiąc4.Enabled = True
            txtZmienneZasiłekMiesiąc5.Enabled = True
            txtZmienneZasiłekMiesiąc6.Enabled = True
            txtZmienneZasiłekMiesiąc7.Enabled = True
            txtZmienneZasiłekMiesiąc8.Enabled = True
            txtZmienneZasiłekMiesiąc9.Enabled = True
            txtZmienneZasiłekMiesiąc10.Enabled = True
            txtZmienneZasiłekMiesiąc11.Enabled = True
            txtZmienneZasiłekMiesiąc12.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc1.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc2.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc3.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc4.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc5.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc6.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc7.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc8.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc9.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc10.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc11.Enabled = True
            txtZmienneFaktycznyZasiłekMiesiąc12.Enabled = True
        End If
        'Przekaz dane z formularza frmKalkuatorWynagrodzen do zmiennych
        Integer.TryParse(My.Forms.frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, intDniWynagrodzeniaChorobowego80)
        Integer.TryParse(My.Forms.frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, intDniWynagrodzeniaChorobowego100)

        'jeżeli zmienne sa równe 0 to pozostałe pola będą nieaktywne
        If intDniWynagrodzeniaChorobowego80 = 0 And intDniWynagrodzeniaChorobowego100 = 0 Then
            ' Same rule as for benefits, driven only by the two sick-pay day counts; if both are
            ' zero, the pay and actual pay inputs and their result labels are forced to zero.
            txtZmienneWynagrodzenieMiesiąc1.Enabled = False
            txtZmienneWynagrodzenieMiesiąc2.Enabled = False
            txtZmienneWynagrodzenieMiesiąc3.Enabled = False
            txtZmienneWynagrodzenieMiesiąc4.Enabled = False
            txtZmienneWynagrodzenieMiesiąc5.Enabled = False
            txtZmienneWynagrodzenieMiesiąc6.Enabled = False
            txtZmienneWynagrodzenieMiesiąc7.Enabled = False
            txtZmienneWynagrodzenieMiesiąc8.Enabled = False
            txtZmienneWynagrodzenieMiesiąc9.Enabled = False
            txtZmienneWynagrodzenieMiesiąc10.Enabled = False
            txtZmienneWynagrodzenieMiesiąc11.Enabled = False
            txtZmienneWynagrodzenieMiesiąc12.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc1.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc2.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc3.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc4.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc5.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc6.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc7.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc8.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc9.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc10.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc11.Enabled = False
            txtZmienneFaktyczneWynagrodzenieMiesiąc12.Enabled = False
            ' Setting month 1's variable pay box, and just below its actual pay box, raises
            ' TextChanged, which runs the handler below with the other forms' current values.
            txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
            txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "0,00"
            txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "0,00"

            lblZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc3.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc4.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc5.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc7.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc8.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc9.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc10.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc11.Text = "0,00"
            lblZmienneWynagrodzenieMiesiąc12.Text = "0,00"
        Else

            '--------------------------------------------------------------------------------------------
            txtZmienneWynagrodzenieMiesiąc1.Enabled = True
            ' Both boxes of every month are switched back on here, but the handler's colour checks
            ' later read Enabled, which stays False for months whose group is disabled.
            txtZmienneWynagrodzenieMiesiąc2.Enabled = True
            txtZmienneWynagrodzenieMiesiąc3.Enabled = True
            txtZmienneWynagrodzenieMiesiąc4.Enabled = True
            txtZmienneWynagrodzenieMiesiąc5.Enabled = True
            txtZmienneWynagrodzenieMiesiąc6.Enabled = True
            txtZmienneWynagrodzenieMiesiąc7.Enabled = True
            txtZmienneWynagrodzenieMiesiąc8.Enabled = True
            txtZmienneWynagrodzenieMiesiąc9.Enabled = True
            txtZmienneWynagrodzenieMiesiąc10.Enabled = True
            txtZmienneWynagrodzenieMiesiąc11.Enabled = True
            txtZmienneWynagrodzenieMiesiąc12.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc1.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc2.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc3.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc4.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc5.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc6.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc7.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc8.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc9.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc10.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc11.Enabled = True
            txtZmienneFaktyczneWynagrodzenieMiesiąc12.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Serves both month-1 pay boxes, so editing either one recomputes the whole month-1 base from
    ''' both. Results land in the class-level fields and in lblZmienneWynagrodzenieMiesiąc1.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneWynagrodzenieMiesiąc1.TextChanged, txtZmienneFaktyczneWynagrodzenieMiesiąc1.TextChanged
        ' dblProcentMiesiąc starts at 0 on every call, which is how a zero or missing variable pay
        ' ends up with no insurance deduction.
        Dim dblProcentMiesiąc As Double, dblFaktycznaRóżnicaWynagrodzeniaMiesiąc As Double, dblStałeWynagrodzenieMiesiąc As Double

        'Jeżeli textbox txtZmienneWynagrodzenieMiesiąc jest pusty to nie wykonuj żadnych działań
        If txtZmienneWynagrodzenieMiesiąc1.Text = "" Then
        Else
            'jeżeli w textbox txtZmienneWynagrodzenieMiesiąc jest tekst i nie liczba to wyświetl pomoc i ustaw wartosc 0,00
            If Not IsNumeric(txtZmienneWynagrodzenieMiesiąc1.Text) Then
                ' IsNumeric accepts signs, separators and currency text, so only clearly
                ' non-numeric input gets here; the limits in the message are not enforced by this
                ' code.
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł", MsgBoxStyle.OkOnly)
                ' Assigning Text raises TextChanged again, so the handler re-enters with "0,00"
                ' and completes a full calculation before this outer call carries on and repeats
                ' it.
                txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            Else
            End If

        End If

        'jeżeli w textbox txtZmienneZasiłekixMiesiąc jest pusty to wpisz wartosc '0,00' wczesniej zrobione
        If txtZmienneZasiłekMiesiąc1.Text = "" Then txtZmienneZasiłekMiesiąc1.Text = "0,00"

        'Uruchom sumę wszystkich wynagrodzeń
        SumaZmienne()

        'Przekaz dane do zmiennych ze wszystkich pól
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc1.Text, dblZmienneWynagrodzenieMiesiąc1)

        'jeżeli wynagroedzenie większe od 0 to wylicz procent z ubezpieczen, jeżeli nie to procent=0
        If dblZmienneWynagrodzenieMiesiąc1 > 0 Then
            ' Decimal Value is turned into text and parsed back; the percentage is only read when
            ' variable pay is positive, otherwise it stays 0.
            Double.TryParse(My.Forms.frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcentMiesiąc)
        End If

        'Oblicz procent z ubezpieczeń
        dblZmienneUbezpieczenieMiesiąc1 = dblZmienneWynagrodzenieMiesiąc1 / 100
        ' Example: pay 4000 and percentage 13.71 give 4000 / 100 * 13.71 = 548.40 as the insurance
        ' deduction.
        dblZmienneUbezpieczenieMiesiąc1 *= dblProcentMiesiąc

        ' A failed parse of the actual pay box stores 0 in the shared field.
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc1)

        'jeżeli jakiekolwiek pole jest wieksze od 0 to wykonaj obliczenia
        If dblZmienneWynagrodzenieMiesiąc1 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc1 > 0 Or dblZmienneUbezpieczenieMiesiąc1 > 0 Then

            ' The fixed pay for month 1 comes from the other form; unparseable text gives 0, which
            ' also blocks the leave branch below.
            Double.TryParse(My.Forms.frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc1.Text, dblStałeWynagrodzenieMiesiąc)

            'Jeżeli urlop jest zaznaczony to dodaj stałe wynagrodzenie do podstawy wynagrodzenia
            If My.Forms.frmSkładnikiMiesięczne.chbUrlop1.Checked = True And dblStałeWynagrodzenieMiesiąc > 0 And dblZmienneWynagrodzenieMiesiąc1 > 0 Then
                ' With the leave box ticked, fixed pay joins the variable pay before deductions.
                ' Example: 1000 + 3000 = 4000, so the insurance is recomputed on 4000 rather than
                ' 1000.
                dblZmienneWynagrodzenieMiesiąc1 += dblStałeWynagrodzenieMiesiąc
                ' The other form's fixed-pay base label is zeroed so the fixed amount now counted
                ' here is not also shown as a separate base there.
                My.Forms.frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "0,00"

                'Oblicz procent z ubezpieczeń
                dblZmienneUbezpieczenieMiesiąc1 = dblZmienneWynagrodzenieMiesiąc1 / 100
                ' Recomputed because the sum changed; the percentage is the one read above, since
                ' this branch requires positive variable pay.
                dblZmienneUbezpieczenieMiesiąc1 *= dblProcentMiesiąc

            Else
                'Nie rób nic
            End If


            'Użytkonik nie powinien wpisywac nic do textbox przepracowanych dni, jeżeli jednak coś tam wpisze to musimy sprawdzic czy
            'textbox jest pusty czy nie i oczywiscie jesli jest pusty to dni sa równe 0
            If My.Forms.frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text = "" Then
                ' An empty worked-days box counts as zero, which sends the base below to the
                ' simple subtraction.
                intDniPrzepracowaneMiesiąc1 = 0
            Else
                ' Non-numeric text also parses to 0 here, with the same effect as an empty box.
                Integer.TryParse(My.Forms.frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text, intDniPrzepracowaneMiesiąc1)
            End If

            'przekaz wartosc z frmSkładnikiMiesięczne
            Integer.TryParse(My.Forms.frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text, intDniPracyMiesiąc1)
            ' Planned working days and unjustified absence days; unparseable text gives 0 for
            ' either.
            Integer.TryParse(My.Forms.frmSkładnikiMiesięczne.txtNieusprawiedliwiona1.Text, intNieusprawiedliwione1)

            'Jeżeli wynagorodzenie jest większe od skłądki ZUS  to wykonaj obliczenia. Jeżeli wynagrodzenie jest mniejsze niz
            'skłądka ZUS to nie mozna go wprzeliczyć. Wpisujemy zatem 0
            If dblZmienneWynagrodzenieMiesiąc1 >= dblZmienneUbezpieczenieMiesiąc1 Then
                'Oblicz podstawe przeliczajac liczbe przepracowanych dni, po uwzglednieniu dni nieusprawiedliwionej nieobecnosci.
                'Jezeli użytkownik zaznaczył, że nie wszystkie dni przepracował to oblicz, jeżei wszystkie to po prostu odejmij skłądkę
                'ZUS od wynagrodzenia

                If intDniPrzepracowaneMiesiąc1 > 0 And intDniPrzepracowaneMiesiąc1 < intDniPracyMiesiąc1 Then
                    ' Scales pay after deduction up to the planned days minus unjustified
                    ' absences. Example: (4000 - 548.40) / 15 worked * (20 planned - 2 absent) =
                    ' 230.1067 * 18 ≈ 4141.92.
                    dblZmiennePodstawaWynagrodzenieMiesiąc1 = (dblZmienneWynagrodzenieMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1) / intDniPrzepracowaneMiesiąc1 * (intDniPracyMiesiąc1 - intNieusprawiedliwione1)
                Else
                    ' Taken when every planned day was worked, when worked days are 0, or when
                    ' worked days exceed planned ones: pay minus deduction, e.g. 4000 - 548.40 =
                    ' 3451.60.
                    dblZmiennePodstawaWynagrodzenieMiesiąc1 = dblZmienneWynagrodzenieMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1
                End If
            Else
                'Jeżeli wynagrodzenie jest mniejsze od składki ZUS to jej wysokosc zeruj
                dblZmiennePodstawaWynagrodzenieMiesiąc1 = 0

            End If


            'Teraz wyliczamy Należne Wynagrodzenie uwzgledniajac jego procent
            'Ustaw wartosc za kontrolki

            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc1)
            ' The percentage is read again here with no pay check, so actual pay is reduced even
            ' when variable pay is 0 and the earlier value was left at 0.
            Double.TryParse(My.Forms.frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcentMiesiąc)

            'Oblicz procent składek z faktycznego wynagrodzenia, nastepnie obniż o niego faktyczne wynagrodzenie
            'Następnie dodaj je do podstawy wynagrodzenia
            dblFaktycznaRóżnicaWynagrodzeniaMiesiąc = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc1 / 100 * dblProcentMiesiąc, "0.00")
            ' Format returns text that VB converts back to Double, so both values are rounded to
            ' two decimals. Example: actual 500 at 13.71 gives 68.55 and then 431.45 added to the
            ' base.
            dblZmienneFaktyczneWynagrodzenieMiesiąc1 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc1 - dblFaktycznaRóżnicaWynagrodzeniaMiesiąc, "0.00")
            ' Actual pay after deduction is added to whatever the proportional or simple step
            ' produced, including a zeroed base.
            dblZmiennePodstawaWynagrodzenieMiesiąc1 += dblZmienneFaktyczneWynagrodzenieMiesiąc1

            'Ustaw wartosc w Label po uwzglednieniu składki ZUS, faktycznych wynagrodzen 
            lblZmienneWynagrodzenieMiesiąc1.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc1, "0.00")

        Else
            ' In this branch the shared base field keeps its previous value, and that value is
            ' what the colour check below reads.
            lblZmienneWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        'Zmień kolor czcionki jeżeli podstawa wynagrodzenia jest ujemna
        If dblZmiennePodstawaWynagrodzenieMiesiąc1 < 0 Then
            ' A negative base can come from the proportional formula. Example: 5 worked, 10
            ' planned, 12 unjustified gives a factor of -2.
            lblZmienneWynagrodzenieMiesiąc1.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc1.ForeColor = Color.Black
        End If

        'Zmien kolor tla textboxa jezeli wypłata jest mniejsza od skłądki ZUS
        If dblZmienneWynagrodzenieMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 And dblZmienneZasiłekMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 Then
            ' dblZmienneZasiłekMiesiąc1 is not assigned in this handler, so the test uses the
            ' benefit value last stored in that field elsewhere. Only boxes reporting Enabled as
            ' True are marked.
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.Crimson
            End If

            If txtZmienneZasiłekMiesiąc1.Enabled = True Then
                txtZmienneZasiłekMiesiąc1.BackColor = Color.Crimson
            End If
        Else
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.White
            Else
                ' Color.Empty makes a disabled box fall back to its default background instead of
                ' a fixed white.
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.Empty
            End If

            If txtZmienneZasiłekMiesiąc1.Enabled = True Then
                txtZmienneZasiłekMiesiąc1.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc1.BackColor = Color.Empty
            End If
        End If

    End Sub

End Class
