' Works out, for the twelfth month, the allowance base on this form and keeps per-month allowance
' inputs tidy and totalled. ZasiłekMiesiąc12 validates the month-12 allowance text and calls
' SumaZmienneZasiłek, which re-reads all twelve allowance boxes into the shared
' dblZmienneZasiłekMiesiąc fields and shows their total. It then reads the percentage, day counts
' and holiday flag from frmSkładnikiMiesięczne and writes the base to lblZmienneZasiłekMiesiąc12.
' Click handlers clear an allowance box and Leave handlers refill and reformat it. btnPrzepisz
' copies wage texts into the allowance boxes, and the wage TextChanged handlers validate the
' actual-wage boxes before calling SumaZmienneFaktyczne.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves its result in form fields and labels rather than returning a value. It reads state
    ''' from frmSkładnikiMiesięczne, so that form's month-12 controls must already hold their
    ''' values. It also depends on dblZmienneWynagrodzenieMiesiąc12 as last stored elsewhere.
    ''' </summary>
    Function ZasiłekMiesiąc12()

        ' Starts at 0 and is only filled when an allowance exists, so the first insurance figure
        ' is 0 when there is no allowance.
        Dim Procent As Double

        ' An empty box is accepted here. Only non-numeric text triggers the message and is reset
        ' to 0,00.
        If txtZmienneZasiłekMiesiąc12.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc12.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneZasiłekMiesiąc12.Text = "0,00"
        End If

        ' An empty wage box is given 0,00 so that later numeric reads of it do not fail on an
        ' empty string.
        If txtZmienneWynagrodzenieMiesiąc12.Text = "" Then txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"

        SumaZmienneZasiłek()

        ' Re-reads the same text. TryParse leaves 0 if it fails instead of throwing.
        Double.TryParse(txtZmienneZasiłekMiesiąc12.Text, dblZmienneZasiłekMiesiąc12)

        ' The percentage is only read for a positive allowance, so a zero or negative amount gives
        ' an insurance part of 0.
        If dblZmienneZasiłekMiesiąc12 > 0.0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, Procent)
        End If

        ' The insurance part is allowance × percent / 100. For example, 3000 at 13.71 gives
        ' 411.30.
        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneZasiłekMiesiąc12 / 100
        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneUbezpieczenieMiesiąc12 * Procent

        ' The actual allowance can bring the month into the calculation on its own, even when the
        ' ordinary allowance is zero.
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc12.Text, dblZmienneFaktycznyZasiłekMiesiąc12)

        ' If everything for the month is zero, the block is skipped and the Else shows a base of
        ' 0,00.
        If dblZmienneZasiłekMiesiąc12 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc12 > 0 Or dblZmienneUbezpieczenieMiesiąc12 > 0 Then

            Dim UbezpieczenieFaktyczneZmienne12 As Double

            Dim dblZmienneUrlopowyZasiłekMiesiąc12 As Double
            ' A failed or empty read leaves 0, which keeps the holiday merge below from happening.
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc12.Text, dblZmienneUrlopowyZasiłekMiesiąc12)
            ' The constant allowance is merged in only when the holiday box is ticked and both
            ' amounts are positive.
            If frmSkładnikiMiesięczne.chbUrlop12.Checked = True And dblZmienneUrlopowyZasiłekMiesiąc12 > 0 And dblZmienneZasiłekMiesiąc12 > 0 Then
                dblZmienneZasiłekMiesiąc12 = dblZmienneZasiłekMiesiąc12 + dblZmienneUrlopowyZasiłekMiesiąc12
                ' The constant amount now sits inside the variable base, so its own base on the
                ' other form is shown as 0,00 to avoid counting it twice.
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc12.Text = "0,00"
                ' Insurance is recomputed on the merged amount so that the net figure below
                ' matches it.
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneZasiłekMiesiąc12 / 100
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneUbezpieczenieMiesiąc12 * Procent
            End If

            ' An empty worked-days box means 0, which sends the base down the unscaled branch.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text = "" Then
                intDniPrzepracowaneMiesiąc12 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text, intDniPrzepracowaneMiesiąc12)
            End If

            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text, intDniPracyMiesiąc12)

            ' The unexcused-day count is subtracted from the planned days in the scaling below.
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona12.Text, intNieusprawiedliwione12)

            ' With a percentage between 0 and 100 and a non-negative allowance this holds. It
            ' fails only when the insurance exceeds the allowance, and then the base from the
            ' allowance is 0.
            If dblZmienneZasiłekMiesiąc12 >= dblZmienneUbezpieczenieMiesiąc12 Then
                ' Scaling applies only for a partly worked month: more than zero days, but fewer
                ' than planned.
                If intDniPrzepracowaneMiesiąc12 > 0 And intDniPrzepracowaneMiesiąc12 < intDniPracyMiesiąc12 Then
                    ' The net allowance is turned into a daily rate and multiplied by the payable
                    ' days. For example, 3000 − 411.30 = 2588.70, divided by 10 worked days is
                    ' 258.87, and with 20 planned days and 2 unexcused it becomes 258.87 × 18 =
                    ' 4659.66.
                    dblZmiennePodstawaZasiłekMiesiąc12 = ((dblZmienneZasiłekMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12) / intDniPrzepracowaneMiesiąc12) * (intDniPracyMiesiąc12 - intNieusprawiedliwione12)
                Else
                    ' A full month, or one with zero or too many worked days, takes the net
                    ' allowance unscaled.
                    dblZmiennePodstawaZasiłekMiesiąc12 = dblZmienneZasiłekMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12
                End If
            Else
                ' The actual allowance is still added to this zero below.
                dblZmiennePodstawaZasiłekMiesiąc12 = 0
            End If

            ' Re-read here because the holiday branch may have changed nothing but the percentage
            ' must be paired with a fresh value.
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc12.Text, dblZmienneFaktycznyZasiłekMiesiąc12)
            ' Read again unconditionally, so the actual allowance gets its percentage even when
            ' the ordinary allowance was zero and the read above was skipped.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, Procent)

            ' For example, an actual allowance of 1000 at 13.71 gives 137.10.
            UbezpieczenieFaktyczneZmienne12 = dblZmienneFaktycznyZasiłekMiesiąc12 / 100 * Procent
            ' Format returns text and the assignment converts it back to Double, which rounds the
            ' insurance to two decimals.
            UbezpieczenieFaktyczneZmienne12 = Format(UbezpieczenieFaktyczneZmienne12, "0.00")
            ' The net actual allowance is 1000 − 137.10 = 862.90 in the example, again rounded
            ' through Format below.
            dblZmienneFaktycznyZasiłekMiesiąc12 = dblZmienneFaktycznyZasiłekMiesiąc12 - UbezpieczenieFaktyczneZmienne12
            dblZmienneFaktycznyZasiłekMiesiąc12 = Format(dblZmienneFaktycznyZasiłekMiesiąc12, "0.00")

            ' The final base is the scaled or plain allowance base plus the net actual allowance,
            ' for example 4659.66 + 862.90 = 5522.56.
            dblZmiennePodstawaZasiłekMiesiąc12 = dblZmiennePodstawaZasiłekMiesiąc12 + dblZmienneFaktycznyZasiłekMiesiąc12

            ' Format uses the current culture's decimal separator, matching the comma-style 0,00
            ' written elsewhere.
            lblZmienneZasiłekMiesiąc12.Text = Format(dblZmiennePodstawaZasiłekMiesiąc12, "0.00")

        Else
            ' The field dblZmiennePodstawaZasiłekMiesiąc12 is not assigned on this path, and the
            ' colour check below reads that field, not the label.
            lblZmienneZasiłekMiesiąc12.Text = "0,00"
        End If

        ' The base can go negative when unexcused days exceed the planned days.
        If dblZmiennePodstawaZasiłekMiesiąc12 < 0 Then
            lblZmienneZasiłekMiesiąc12.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc12.ForeColor = Color.Black
        End If

        ' Both amounts must be below the insurance part for the warning. When the percentage was
        ' not read, the insurance is 0, so only negative amounts trigger it.
        If dblZmienneWynagrodzenieMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 And dblZmienneZasiłekMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 Then
            ' Disabled boxes keep their colour, so only editable inputs are flagged.
            If txtZmienneWynagrodzenieMiesiąc12.Enabled = True Then txtZmienneWynagrodzenieMiesiąc12.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc12.Enabled = True Then txtZmienneZasiłekMiesiąc12.BackColor = Color.Crimson
        Else
            ' Color.Empty hands a disabled box back to its default look instead of forcing white.
            If txtZmienneWynagrodzenieMiesiąc12.Enabled = True Then txtZmienneWynagrodzenieMiesiąc12.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc12.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc12.Enabled = True Then txtZmienneZasiłekMiesiąc12.BackColor = Color.White Else txtZmienneZasiłekMiesiąc12.BackColor = Color.Empty
        End If

    End Function

    ''' <summary>
    ''' Clearing on click lets the user type a fresh value. The Leave handler puts 0,00 back if
    ''' nothing is typed.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc1_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc1.Click
        txtZmienneZasiłekMiesiąc1.Text = ""
    End Sub

    ''' <summary>
    ''' TextBox2 is wired here too, so clicking it clears the month-2 allowance box, not TextBox2
    ''' itself.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc2_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc2.Click, TextBox2.Click
        txtZmienneZasiłekMiesiąc2.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc3_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc3.Click
        txtZmienneZasiłekMiesiąc3.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc4_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc4.Click
        txtZmienneZasiłekMiesiąc4.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc5_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc5.Click
        txtZmienneZasiłekMiesiąc5.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc6_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc6.Click
        txtZmienneZasiłekMiesiąc6.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc7_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc7.Click
        txtZmienneZasiłekMiesiąc7.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc8_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc8.Click
        txtZmienneZasiłekMiesiąc8.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc9_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc9.Click
        txtZmienneZasiłekMiesiąc9.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc10_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc10.Click
        txtZmienneZasiłekMiesiąc10.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc11_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc11.Click
        txtZmienneZasiłekMiesiąc11.Text = ""
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc12_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc12.Click
        txtZmienneZasiłekMiesiąc12.Text = ""
    End Sub

    ''' <summary>
    ''' Normalises the box on leaving: empty becomes 0,00, and any numeric text is shown with two
    ''' decimals.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc1_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc1.Leave
        If txtZmienneZasiłekMiesiąc1.Text = "" Then
            txtZmienneZasiłekMiesiąc1.Text = "0,00"
        End If
        ' The String-to-Double conversion is implicit and throws an InvalidCastException for
        ' non-numeric text.
        Dim value As Double = txtZmienneZasiłekMiesiąc1.Text
        ' For example, 1234,5 becomes 1234,50 under a comma-decimal culture.
        txtZmienneZasiłekMiesiąc1.Text = Format(value, "0.00")
    End Sub

    ''' <summary>
    ''' Leaving TextBox2 also reformats the month-2 allowance box, matching the Click wiring above.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc2_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc2.Leave, TextBox2.Leave
        If txtZmienneZasiłekMiesiąc2.Text = "" Then
            txtZmienneZasiłekMiesiąc2.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc2.Text
        txtZmienneZasiłekMiesiąc2.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc3_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc3.Leave
        If txtZmienneZasiłekMiesiąc3.Text = "" Then
            txtZmienneZasiłekMiesiąc3.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc3.Text
        txtZmienneZasiłekMiesiąc3.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc4_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc4.Leave
        If txtZmienneZasiłekMiesiąc4.Text = "" Then
            txtZmienneZasiłekMiesiąc4.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc4.Text
        txtZmienneZasiłekMiesiąc4.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc5_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc5.Leave
        If txtZmienneZasiłekMiesiąc5.Text = "" Then
            txtZmienneZasiłekMiesiąc5.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc5.Text
        txtZmienneZasiłekMiesiąc5.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc6_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc6.Leave
        If txtZmienneZasiłekMiesiąc6.Text = "" Then
            txtZmienneZasiłekMiesiąc6.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc6.Text
        txtZmienneZasiłekMiesiąc6.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc7_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc7.Leave
        If txtZmienneZasiłekMiesiąc7.Text = "" Then
            txtZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc7.Text
        txtZmienneZasiłekMiesiąc7.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc8_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc8.Leave
        If txtZmienneZasiłekMiesiąc8.Text = "" Then
            txtZmienneZasiłekMiesiąc8.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc8.Text
        txtZmienneZasiłekMiesiąc8.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc9_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc9.Leave
        If txtZmienneZasiłekMiesiąc9.Text = "" Then
            txtZmienneZasiłekMiesiąc9.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc9.Text
        txtZmienneZasiłekMiesiąc9.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc10_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc10.Leave
        If txtZmienneZasiłekMiesiąc10.Text = "" Then
            txtZmienneZasiłekMiesiąc10.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc10.Text
        txtZmienneZasiłekMiesiąc10.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc11_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc11.Leave
        If txtZmienneZasiłekMiesiąc11.Text = "" Then
            txtZmienneZasiłekMiesiąc11.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc11.Text
        txtZmienneZasiłekMiesiąc11.Text = Format(value, "0.00")
    End Sub

    Private Sub txtZmienneZasiłekMiesiąc12_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc12.Leave
        If txtZmienneZasiłekMiesiąc12.Text = "" Then
            txtZmienneZasiłekMiesiąc12.Text = "0,00"
        End If
        Dim value As Double = txtZmienneZasiłekMiesiąc12.Text
        txtZmienneZasiłekMiesiąc12.Text = Format(value, "0.00")
    End Sub

    ''' <summary>
    ''' Called by ZasiłekMiesiąc12 before the month-12 read, and a side effect is refreshing all
    ''' twelve shared allowance fields.
    ''' </summary>
    Function SumaZmienneZasiłek()
        If txtZmienneZasiłekMiesiąc1.Text = "" Then
            dblZmienneZasiłekMiesiąc1 = 0
        Else
            dblZmienneZasiłekMiesiąc1 = Convert.ToDouble(txtZmienneZasiłekMiesiąc1.Text)
        End If

        If txtZmienneZasiłekMiesiąc2.Text = "" Then
            dblZmienneZasiłekMiesiąc2 = 0
        Else
            dblZmienneZasiłekMiesiąc2 = Convert.ToDouble(txtZmienneZasiłekMiesiąc2.Text)
        End If

        If txtZmienneZasiłekMiesiąc3.Text = "" Then
            dblZmienneZasiłekMiesiąc3 = 0
        Else
            dblZmienneZasiłekMiesiąc3 = Convert.ToDouble(txtZmienneZasiłekMiesiąc3.Text)
        End If

        If txtZmienneZasiłekMiesiąc4.Text = "" Then
            dblZmienneZasiłekMiesiąc4 = 0
        Else
            dblZmienneZasiłekMiesiąc4 = Convert.ToDouble(txtZmienneZasiłekMiesiąc4.Text)
        End If

        If txtZmienneZasiłekMiesiąc5.Text = "" Then
            dblZmienneZasiłekMiesiąc5 = 0
        Else
            dblZmienneZasiłekMiesiąc5 = Convert.ToDouble(txtZmienneZasiłekMiesiąc5.Text)
        End If

        If txtZmienneZasiłekMiesiąc6.Text = "" Then
            dblZmienneZasiłekMiesiąc6 = 0
        Else
            dblZmienneZasiłekMiesiąc6 = Convert.ToDouble(txtZmienneZasiłekMiesiąc6.Text)
        End If

        If txtZmienneZasiłekMiesiąc7.Text = "" Then
            dblZmienneZasiłekMiesiąc7 = 0
        Else
            dblZmienneZasiłekMiesiąc7 = Convert.ToDouble(txtZmienneZasiłekMiesiąc7.Text)
        End If

        If txtZmienneZasiłekMiesiąc8.Text = "" Then
            dblZmienneZasiłekMiesiąc8 = 0
        Else
            dblZmienneZasiłekMiesiąc8 = Convert.ToDouble(txtZmienneZasiłekMiesiąc8.Text)
        End If

        If txtZmienneZasiłekMiesiąc9.Text = "" Then
            dblZmienneZasiłekMiesiąc9 = 0
        Else
            dblZmienneZasiłekMiesiąc9 = Convert.ToDouble(txtZmienneZasiłekMiesiąc9.Text)
        End If

        If txtZmienneZasiłekMiesiąc10.Text = "" Then
            dblZmienneZasiłekMiesiąc10 = 0
        Else
            dblZmienneZasiłekMiesiąc10 = Convert.ToDouble(txtZmienneZasiłekMiesiąc10.Text)
        End If

        If txtZmienneZasiłekMiesiąc11.Text = "" Then
            dblZmienneZasiłekMiesiąc11 = 0
        Else
            dblZmienneZasiłekMiesiąc11 = Convert.ToDouble(txtZmienneZasiłekMiesiąc11.Text)
        End If

        If txtZmienneZasiłekMiesiąc12.Text = "" Then
            dblZmienneZasiłekMiesiąc12 = 0
        Else
            dblZmienneZasiłekMiesiąc12 = Convert.ToDouble(txtZmienneZasiłekMiesiąc12.Text)
        End If

        ' The total uses the fields just refreshed, so it reflects the boxes at the moment of the
        ' call, formatted to two decimals.
        lblSumaZmienneZasiłki.Text = Format(dblZmienneZasiłekMiesiąc1 + _
                                             dblZmienneZasiłekMiesiąc2 + _
                                             dblZmienneZasiłekMiesiąc3 + _
                                             dblZmienneZasiłekMiesiąc4 + _
                                             dblZmienneZasiłekMiesiąc5 + _
                                             dblZmienneZasiłekMiesiąc6 + _
                                             dblZmienneZasiłekMiesiąc7 + _
                                             dblZmienneZasiłekMiesiąc8 + _
                                             dblZmienneZasiłekMiesiąc9 + _
                                             dblZmienneZasiłekMiesiąc10 + _
                                             dblZmienneZasiłekMiesiąc11 + _
                                             dblZmienneZasiłekMiesiąc12, "0.00")


    End Function

    ''' <summary>
    ''' Overwrites every allowance box with the wage text for the same month, but only after a Yes
    ''' answer.
    ''' </summary>
    Private Sub btnPrzepisz_Click(sender As System.Object, e As System.EventArgs) Handles btnPrzepisz.Click

        Dim msgBtn As MsgBoxStyle

        msgBtn = vbYesNo

        Dim Odpowiedz As MsgBoxResult

        ' The prompt asks whether wages counted towards the sick-pay base should also count
        ' towards the sickness allowance.
        Odpowiedz = MsgBox("Czy chcesz przekopiować wartości wynagrodzeń wliczane do podstawy wynagrodzenia chorobowego jako wliczane również do zasiłku chorobowego?", msgBtn, "Kopiowanie wynagrodzeń")

        ' A No answer leaves all twelve allowance boxes unchanged. Closing the dialog is not
        ' possible for a Yes/No box.
        If Odpowiedz = MsgBoxResult.No Then
        Else
            ' Each assignment that changes the text raises the allowance box's TextChanged event,
            ' so any handlers on it run once per month. Text is copied as-is, including empty or
            ' non-numeric values.
            txtZmienneZasiłekMiesiąc1.Text = txtZmienneWynagrodzenieMiesiąc1.Text
            txtZmienneZasiłekMiesiąc2.Text = txtZmienneWynagrodzenieMiesiąc2.Text
            txtZmienneZasiłekMiesiąc3.Text = txtZmienneWynagrodzenieMiesiąc3.Text
            txtZmienneZasiłekMiesiąc4.Text = txtZmienneWynagrodzenieMiesiąc4.Text
            txtZmienneZasiłekMiesiąc5.Text = txtZmienneWynagrodzenieMiesiąc5.Text
            txtZmienneZasiłekMiesiąc6.Text = txtZmienneWynagrodzenieMiesiąc6.Text
            txtZmienneZasiłekMiesiąc7.Text = txtZmienneWynagrodzenieMiesiąc7.Text
            txtZmienneZasiłekMiesiąc8.Text = txtZmienneWynagrodzenieMiesiąc8.Text
            txtZmienneZasiłekMiesiąc9.Text = txtZmienneWynagrodzenieMiesiąc9.Text
            txtZmienneZasiłekMiesiąc10.Text = txtZmienneWynagrodzenieMiesiąc10.Text
            txtZmienneZasiłekMiesiąc11.Text = txtZmienneWynagrodzenieMiesiąc11.Text
            txtZmienneZasiłekMiesiąc12.Text = txtZmienneWynagrodzenieMiesiąc12.Text
        End If

    End Sub

    ''' <summary>
    ''' Fires for both the actual-wage box and the ordinary wage box of month 1, but it always
    ''' validates the actual-wage box, whichever one changed.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc1.TextChanged, txtZmienneWynagrodzenieMiesiąc1.TextChanged
        ' Empty text is accepted so the user can clear the box while typing.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting the text raises TextChanged again. On that second pass 0,00 is numeric, so
            ' the message does not repeat.
            txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        ' An empty actual-allowance box for the same month is filled so that numeric reads of it
        ' do not meet an empty string.
        If txtZmienneFaktycznyZasiłekMiesiąc1.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00"

        ' Runs on every keystroke in either wired box, after the month's boxes have been made
        ' readable.
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Same steps as month 1 for month 2, including firing on changes to the ordinary wage box.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc2.TextChanged, txtZmienneWynagrodzenieMiesiąc2.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "0,00"
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc2.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc2.Text = "0,00"

        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Same steps for month 3. A reset to 0,00 re-enters this handler once.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc3_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc3.TextChanged, txtZmienneWynagrodzenieMiesiąc3.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "0,00"
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc3.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc3.Text = "0,00"

        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Same steps for month 4. The actual-allowance box is filled only when empty, never
    ''' overwritten.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc4_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc4.TextChanged, txtZmienneWynagrodzenieMiesiąc4.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "0,00"
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc4.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc4.Text = "0,00"

        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Same steps for month 5, validating only the actual-wage box.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc5_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc5.TextChanged, txtZmienneWynagrodzenieMiesiąc5.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "0,00"
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc5.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc5.Text = "0,00"

        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Same steps for month 6. The total is refreshed on every accepted change.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc6_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc6.TextChanged, txtZmienneWynagrodzenieMiesiąc6.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "0,00"
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc6.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc6.Text = "0,00"

        SumaZmienneFaktyczne()
    End Sub

End Class
