' Handles three groups of buttons on the monthly form. One button opens frmSkładnikiZmienne and
' greys out, and fills with zeros, the month panels whose checkbox here is cleared. Twelve
' per-month buttons each hand that month's percentage to the modal frmOblicz through the shared
' dblProcent variable and write the value back afterwards. Because of this, dblProcent must be set
' before ShowDialog and read only after it returns. A reset button asks for confirmation and then
' delegates the clearing to ZerowanieDanych.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Show opens the form modelessly, so the user can still work in this form while it is open,
    ''' and control comes straight back here. The checks below then run on that same default
    ''' instance. Months whose checkbox is ticked are not touched: this handler never sets Enabled
    ''' to True and never changes their text boxes.
    ''' </summary>
    Private Sub btnSkładnikiZmienne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkładnikiZmienne.Click
        frmSkładnikiZmienne.Show()

        ' For each cleared month, its group box is disabled and its four text boxes get "0,00".
        ' That text uses a comma as the decimal separator, so it reads as zero under a
        ' Polish-style culture. Each month pairs chbMiesiącN with grbZmienneMiesiącN and the
        ' matching text boxes ending in N.
        If Not chbMiesiąc1.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc1.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc1.Text = "0,00"
        End If
        If Not chbMiesiąc2.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc2.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc2.Text = "0,00"
        End If
        If Not chbMiesiąc3.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc3.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc3.Text = "0,00"
        End If
        If Not chbMiesiąc4.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc4.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc4.Text = "0,00"
        End If
        If Not chbMiesiąc5.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc5.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc5.Text = "0,00"
        End If
        If Not chbMiesiąc6.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc6.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc6.Text = "0,00"
        End If
        If Not chbMiesiąc7.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc7.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        If Not chbMiesiąc8.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc8.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc8.Text = "0,00"
        End If
        If Not chbMiesiąc9.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc9.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc9.Text = "0,00"
        End If
        If Not chbMiesiąc10.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc10.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc10.Text = "0,00"
        End If
        If Not chbMiesiąc11.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc11.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc11.Text = "0,00"
        End If
        ' Month 12 closes the same block that runs for months 1 to 11; a thirteenth month would
        ' need its own copy of it.
        If Not chbMiesiąc12.Checked Then
            frmSkładnikiZmienne.grbZmienneMiesiąc12.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc12.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc12.Text = "0,00"
        End If
    End Sub

    Private Sub btnObliczMiesiąc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc1.Click
        ' NumericUpDown.Value is a Decimal, so it is converted to Double to fit dblProcent.
        ' dblProcent is the only channel between this form and frmOblicz shown here.
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc1.Value)
        ' ShowDialog blocks until frmOblicz closes, so the line after it sees whatever value
        ' dblProcent holds once the dialog is done.
        frmOblicz.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here. The
        ' next access to the VB default instance frmOblicz then creates a fresh form instead of
        ' reusing the old one.
        frmOblicz.Dispose()

        ' Format turns the Double into a string rounded to two places, for example 12.3456 becomes
        ' "12.35". The implicit conversion back to Decimal uses the current culture, as Format
        ' does, so the separator round-trips. Assigning a value outside the control's
        ' Minimum..Maximum raises ArgumentOutOfRangeException.
        nmrProcentMiesiąc1.Value = (Format(dblProcent, "0.00"))
    End Sub

    ''' <summary>
    ''' Same steps as month 1, but reading and writing nmrProcentMiesiąc2.
    ''' </summary>
    Private Sub btnObliczMiesiąc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc2.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc2.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc2.Value = (Format(dblProcent, "0.00"))
    End Sub

    ''' <summary>
    ''' Months 3 to 12 repeat the same pattern. Each handler overwrites dblProcent, so the value
    ''' from a previous month's calculation is never carried over.
    ''' </summary>
    Private Sub btnObliczMiesiąc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc3.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc3.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc3.Value = (Format(dblProcent, "0.00"))
    End Sub

    ''' <summary>
    ''' Only the NumericUpDown of the clicked month is updated; the other months keep their
    ''' percentages.
    ''' </summary>
    Private Sub btnObliczMiesiąc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc4.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc4.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc4.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnObliczMiesiąc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc5.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc5.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc5.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnObliczMiesiąc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc6.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc6.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc6.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnObliczMiesiąc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc7.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc7.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc7.Value = (Format(dblProcent, "0.00"))
    End Sub

    ''' <summary>
    ''' dblProcent is filled from this month's control just before the dialog opens, so frmOblicz
    ''' always starts from the value currently shown for month 8.
    ''' </summary>
    Private Sub btnObliczMiesiąc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc8.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc8.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc8.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnObliczMiesiąc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc9.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc9.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc9.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnObliczMiesiąc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc10.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc10.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc10.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnObliczMiesiąc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc11.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc11.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc11.Value = (Format(dblProcent, "0.00"))
    End Sub

    ''' <summary>
    ''' Last of the twelve copies; any change to the calculation flow has to be made in all of them.
    ''' </summary>
    Private Sub btnObliczMiesiąc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObliczMiesiąc12.Click
        dblProcent = Decimal.ToDouble(nmrProcentMiesiąc12.Value)
        frmOblicz.ShowDialog()
        frmOblicz.Dispose()

        nmrProcentMiesiąc12.Value = (Format(dblProcent, "0.00"))
    End Sub

    Private Sub btnWyzerujDane_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWyzerujDane.Click
        ' The warning says that all entered data will be lost, the fields cleared and the default
        ' working days restored. It offers only Yes and No. The Select Case acts on the button the
        ' user picked.
        Select Case MsgBox("Uwaga! Wszystkie wprowadzone dane zostaną utracone, pola wyzerowane i wartości domyślne dni pracy zostaną przywrócone!" & vbNewLine & vbNewLine & "Czy na pewno chcesz kontynuować proces zerowania danych?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ' ZerowanieDanych does the actual clearing; the success message appears only after
                ' it has returned.
                ZerowanieDanych()
                MsgBox("Dane zostały wyzerowane!")
            ' Answering No leaves every field and setting exactly as it was.
            Case MsgBoxResult.No

            ' No other result is acted on: nothing is cleared and no message is shown.
            Case Else

        End Select
    End Sub

End Class
