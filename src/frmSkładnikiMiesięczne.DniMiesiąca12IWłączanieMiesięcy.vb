' Keeps the twelfth month's day counts consistent and switches each month's amount panels on or
' off in the monthly-components form. Edits to the unpaid-leave box and to the required-days box
' read every day-count box of month 12. They turn the boxes black when worked plus absence days
' equal the required days, and red with a warning label when the totals differ while chbMiesiąc12
' is ticked. A change to the required days also ticks or unticks chbMiesiąc12, which can in turn
' run that check box's CheckedChanged handler. Each month's check box enables its two group boxes
' when ticked, and when unticked disables them and resets both fixed amounts to "0,00"; importing
' Color lets Black and Red be written unqualified.
Imports System.Drawing.Color
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'zdarzenia obiektu txtOpieka12

    Private Sub txtOpieka12_Leave(sender As Object, e As EventArgs) Handles txtOpieka12.Leave
        ' Leaving the box empty puts "0" back, so the summed boxes show an explicit zero instead
        ' of a blank; a blank already parses as 0 in the sums, so the totals themselves do not
        ' change.
        If txtOpieka12.Text = "" Then

            txtOpieka12.Text = "0"
        End If
    End Sub

    'zdarzenia obiektu txtBezpłatny12
    Private Sub txtBezpłatny12_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny12.TextChanged

        Dim MiałPrzepracowaćMiesiąc, Mn, Bu, Ob, Ch, Ni, PrzepracowałMiesiąc As Integer
        Dim ZmianaKoloru As Color
        If txtBezpłatny12.Text = "" Then
            'nie uzupełniony
        Else
            ' When JestLiczbąDni rejects the text, the user is told and the box is cleared;
            ' clearing changes Text, which raises this handler again with an empty box, so the
            ' check is skipped on that second pass and unpaid days count as 0.
            If Not JestLiczbąDni(txtBezpłatny12.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                txtBezpłatny12.Text = ""
            End If
        End If


        ' Int32.TryParse leaves 0 in its target when the text is empty or not a whole number, so a
        ' blank or invalid box counts as zero days in the sum below rather than raising an error.
        Int32.TryParse(txtPrzepracowałMiesiąc12.Text, PrzepracowałMiesiąc)
        Int32.TryParse(txtChoroba12.Text, Ch)
        Int32.TryParse(txtMacierzyński12.Text, Mn)
        Int32.TryParse(txtOpieka12.Text, Ob)
        Int32.TryParse(txtBezpłatny12.Text, Bu)
        Int32.TryParse(txtNieusprawiedliwiona12.Text, Ni)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, MiałPrzepracowaćMiesiąc)

        ' Example: required 21, worked 15, sickness 3, care 2, unpaid 1 and the rest 0 gives 21,
        ' so all six boxes turn black and the warning label is cleared; with unpaid 0 the sum is
        ' 20 and the mismatch branch runs.
        If PrzepracowałMiesiąc + Ch + Mn + Ob + Bu + Ni = MiałPrzepracowaćMiesiąc Then

            txtPrzepracowałMiesiąc12.ForeColor = Black
            txtMacierzyński12.ForeColor = Black
            txtChoroba12.ForeColor = Black
            txtOpieka12.ForeColor = Black
            txtBezpłatny12.ForeColor = Black
            txtNieusprawiedliwiona12.ForeColor = Black

            lblKomunikatIlośćDni.Text = ""

        Else
            ' A mismatch is highlighted only while month 12 is ticked; if it is unticked, the
            ' colours and the label keep whatever they last had.
            If chbMiesiąc12.Checked Then
                txtPrzepracowałMiesiąc12.ForeColor = Red
                txtMacierzyński12.ForeColor = Red
                txtChoroba12.ForeColor = Red
                txtOpieka12.ForeColor = Red
                txtBezpłatny12.ForeColor = Red
                txtNieusprawiedliwiona12.ForeColor = Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    ''' <summary>
    ''' As with the care box, a blank is replaced by "0" when focus leaves, without changing the
    ''' parsed totals.
    ''' </summary>
    Private Sub txtBezpłatny12_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny12.Leave
        If txtBezpłatny12.Text = "" Then

            txtBezpłatny12.Text = "0"
        End If

    End Sub

    'zdarzenia obiektu txtMiałPrzepracowaćMiesiąc12

    Private Sub txtMiałPrzepracowaćMiesiąc12_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc12.TextChanged

        Dim MiałPrzepracowaćMiesiąc, Mn, Bu, Ob, Ch, Ni, PrzepracowałMieisąc As Integer
        Dim ZmianaKoloru As Color

        ' When a worked-days value is present, both branches put "0" in the sickness box, so any
        ' edit of the required days resets sickness days whatever the comparison gives; the
        ' Integer 0 is converted to the string "0".
        If txtPrzepracowałMiesiąc12.Text = "" Then
            'nie uzupełniony
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc12.Text, PrzepracowałMieisąc)
            Int32.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, MiałPrzepracowaćMiesiąc)

            If PrzepracowałMieisąc <= MiałPrzepracowaćMiesiąc Then

                txtChoroba12.Text = 0
            Else
                txtChoroba12.Text = "0"
            End If
        End If

        ' A blank worked-days box is taken as 0, which is also what TryParse would give for it.
        If txtPrzepracowałMiesiąc12.Text = "" Then

            'nic
            PrzepracowałMieisąc = 0
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc12.Text, PrzepracowałMieisąc)
        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, MiałPrzepracowaćMiesiąc)


        If txtNieusprawiedliwiona12.Text = "" Then

            'nic
            Ni = 0
        Else
            Int32.TryParse(txtNieusprawiedliwiona12.Text, Ni)
        End If
        ' The / operator yields a Double, so half of an odd month is not rounded. With 21 required
        ' days, worked plus unexcused days of 10 is below 10.5 and unticks month 12, while 11
        ' ticks it. When Checked actually changes, chbMiesiąc12_CheckedChanged runs before the
        ' code below continues.
        If PrzepracowałMieisąc + Ni < (MiałPrzepracowaćMiesiąc / 2) Then

            chbMiesiąc12.Checked = False
        Else
            chbMiesiąc12.Checked = True
            ' Ticking also re-enables the check box, while unticking leaves its Enabled state as
            ' it was.
            chbMiesiąc12.Enabled = True

        End If

        ' Every box is parsed again after the sickness box may have been reset above, so the sum
        ' uses current values. The check box state just set decides whether a mismatch is shown in
        ' red.
        Int32.TryParse(txtPrzepracowałMiesiąc12.Text, PrzepracowałMieisąc)
        Int32.TryParse(txtChoroba12.Text, Ch)
        Int32.TryParse(txtMacierzyński12.Text, Mn)
        Int32.TryParse(txtOpieka12.Text, Ob)
        Int32.TryParse(txtBezpłatny12.Text, Bu)
        Int32.TryParse(txtNieusprawiedliwiona12.Text, Ni)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, MiałPrzepracowaćMiesiąc)

        If PrzepracowałMieisąc + Ch + Mn + Ob + Bu + Ni = MiałPrzepracowaćMiesiąc Then

            txtPrzepracowałMiesiąc12.ForeColor = Black
            txtMacierzyński12.ForeColor = Black
            txtChoroba12.ForeColor = Black
            txtOpieka12.ForeColor = Black
            txtBezpłatny12.ForeColor = Black
            txtNieusprawiedliwiona12.ForeColor = Black

            lblKomunikatIlośćDni.Text = ""

        Else

            If chbMiesiąc12.Checked Then

                txtPrzepracowałMiesiąc12.ForeColor = Red
                txtMacierzyński12.ForeColor = Red
                txtChoroba12.ForeColor = Red
                txtOpieka12.ForeColor = Red
                txtBezpłatny12.ForeColor = Red
                txtNieusprawiedliwiona12.ForeColor = Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub


    'zdarzenia obiektu chbMiesiąc1

    Private Sub chbMiesiąc1_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc1.CheckedChanged
        ' Ticking enables both group boxes of month 1 but does not restore any earlier amounts.
        ' Unticking disables them and writes "0,00", with a comma as the decimal separator, into
        ' the fixed salary and fixed allowance boxes.
        If chbMiesiąc1.Checked = True Then

            grbStałeMiesiąc1.Enabled = True
            grbProcentMiesiąc1.Enabled = True
        Else
            grbStałeMiesiąc1.Enabled = False
            grbProcentMiesiąc1.Enabled = False
            txtStałeWynagrodzenieMiesiąc1.Text = "0,00"
            txtStałeZasiłekMiesiąc1.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc2

    Private Sub chbMiesiąc2_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc2.CheckedChanged
        ' Months 2 to 11 repeat the month 1 logic, each touching only its own numbered group boxes
        ' and amount boxes, so a change to one month's rule must be copied into each handler.
        If chbMiesiąc2.Checked = True Then

            grbStałeMiesiąc2.Enabled = True
            grbProcentMiesiąc2.Enabled = True
        Else
            grbStałeMiesiąc2.Enabled = False
            grbProcentMiesiąc2.Enabled = False
            txtStałeWynagrodzenieMiesiąc2.Text = "0,00"
            txtStałeZasiłekMiesiąc2.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc3

    Private Sub chbMiesiąc3_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc3.CheckedChanged
        If chbMiesiąc3.Checked = True Then

            grbStałeMiesiąc3.Enabled = True
            grbProcentMiesiąc3.Enabled = True
        Else
            grbStałeMiesiąc3.Enabled = False
            grbProcentMiesiąc3.Enabled = False
            txtStałeWynagrodzenieMiesiąc3.Text = "0,00"
            txtStałeZasiłekMiesiąc3.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc4

    Private Sub chbMiesiąc4_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc4.CheckedChanged
        If chbMiesiąc4.Checked = True Then

            grbStałeMiesiąc4.Enabled = True
            grbProcentMiesiąc4.Enabled = True
        Else
            grbStałeMiesiąc4.Enabled = False
            grbProcentMiesiąc4.Enabled = False
            txtStałeWynagrodzenieMiesiąc4.Text = "0,00"
            txtStałeZasiłekMiesiąc4.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc5


    Private Sub chbMiesiąc5_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc5.CheckedChanged
        If chbMiesiąc5.Checked = True Then

            grbStałeMiesiąc5.Enabled = True
            grbProcentMiesiąc5.Enabled = True
        Else
            grbStałeMiesiąc5.Enabled = False
            grbProcentMiesiąc5.Enabled = False
            txtStałeWynagrodzenieMiesiąc5.Text = "0,00"
            txtStałeZasiłekMiesiąc5.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc6

    Private Sub chbMiesiąc6_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc6.CheckedChanged
        If chbMiesiąc6.Checked = True Then

            grbStałeMiesiąc6.Enabled = True
            grbProcentMiesiąc6.Enabled = True
        Else
            grbStałeMiesiąc6.Enabled = False
            grbProcentMiesiąc6.Enabled = False
            txtStałeWynagrodzenieMiesiąc6.Text = "0,00"
            txtStałeZasiłekMiesiąc6.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc7

    Private Sub chbMiesiąc7_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc7.CheckedChanged
        If chbMiesiąc7.Checked = True Then

            grbStałeMiesiąc7.Enabled = True
            grbProcentMiesiąc7.Enabled = True
        Else
            grbStałeMiesiąc7.Enabled = False
            grbProcentMiesiąc7.Enabled = False
            txtStałeWynagrodzenieMiesiąc7.Text = "0,00"
            txtStałeZasiłekMiesiąc7.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc8

    Private Sub chbMiesiąc8_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc8.CheckedChanged
        If chbMiesiąc8.Checked = True Then

            grbStałeMiesiąc8.Enabled = True
            grbProcentMiesiąc8.Enabled = True
        Else
            grbStałeMiesiąc8.Enabled = False
            grbProcentMiesiąc8.Enabled = False
            txtStałeWynagrodzenieMiesiąc8.Text = "0,00"
            txtStałeZasiłekMiesiąc8.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc9

    Private Sub chbMiesiąc9_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc9.CheckedChanged
        If chbMiesiąc9.Checked = True Then

            grbStałeMiesiąc9.Enabled = True
            grbProcentMiesiąc9.Enabled = True
        Else
            grbStałeMiesiąc9.Enabled = False
            grbProcentMiesiąc9.Enabled = False
            txtStałeWynagrodzenieMiesiąc9.Text = "0,00"
            txtStałeZasiłekMiesiąc9.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc10

    Private Sub chbMiesiąc10_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc10.CheckedChanged
        If chbMiesiąc10.Checked = True Then

            grbStałeMiesiąc10.Enabled = True
            grbProcentMiesiąc10.Enabled = True
        Else
            grbStałeMiesiąc10.Enabled = False
            grbProcentMiesiąc10.Enabled = False
            txtStałeWynagrodzenieMiesiąc10.Text = "0,00"
            txtStałeZasiłekMiesiąc10.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc11

    Private Sub chbMiesiąc11_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc11.CheckedChanged
        If chbMiesiąc11.Checked = True Then

            grbStałeMiesiąc11.Enabled = True
            grbProcentMiesiąc11.Enabled = True
        Else
            grbStałeMiesiąc11.Enabled = False
            grbProcentMiesiąc11.Enabled = False
            txtStałeWynagrodzenieMiesiąc11.Text = "0,00"
            txtStałeZasiłekMiesiąc11.Text = "0,00"
        End If
    End Sub

    'zdarzenia obiektu chbMiesiąc12

    Private Sub chbMiesiąc12_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc12.CheckedChanged
        ' For month 12 this handler also runs when the required-days handler sets
        ' chbMiesiąc12.Checked. As a result, worked plus unexcused days below half the required
        ' days disables the month and zeroes its fixed amounts without the user touching the check
        ' box.
        If chbMiesiąc12.Checked = True Then

            grbStałeMiesiąc12.Enabled = True
            grbProcentMiesiąc12.Enabled = True
        Else
            grbStałeMiesiąc12.Enabled = False
            grbProcentMiesiąc12.Enabled = False
            txtStałeWynagrodzenieMiesiąc12.Text = "0,00"
            txtStałeZasiłekMiesiąc12.Text = "0,00"
        End If
    End Sub
End Class
