Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

#Region "Wprowadzanie danych - obszar charakterystyczny dla każdego zakładu."

    ''' <summary>
    ''' Checks month 1's salary, fills an empty benefit box with zero, refreshes the totals and
    ''' shows the reduced base. No value is set as the result, so callers use it only for its effect
    ''' on the form and the two fields.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc1()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc1.Text) OrElse txtStałeWynagrodzenieMiesiąc1.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' A non-numeric entry is replaced by zero after the message, so the conversion further
            ' down always gets a number.
            txtStałeWynagrodzenieMiesiąc1.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc1.Text > 99999.99 Then
            ' Reached only when IsNumeric has accepted the text, so the text can be turned into a
            ' number for the comparison with 99999.99. Exactly 99999,99 still passes.
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc1.Text = "0,00"
        End If
        ' An empty benefit box is set to zero before SumaStałe runs. A box that already holds text
        ' is left as it is.
        If txtStałeZasiłekMiesiąc1.Text = "" Then
            txtStałeZasiłekMiesiąc1.Text = "0"
        End If
        ' Called after the resets above, so SumaStałe sees the corrected text rather than the
        ' rejected entry.
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then
            ' An empty salary box skips every check and counts as zero here. The label then shows
            ' 0.00 while the box stays empty.
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc1.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc1.Value)
        ' Base is the salary less the percentage of it. For example, 5000 with 20 gives 5000 - 50
        ' * 20 = 4000, shown as 4000.00 with the culture's decimal separator. A percentage of 100
        ' gives 0.00.
        lblPodstawaStałeWynagrodzenieMiesiąc1.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

    ''' <summary>
    ''' Runs on every keystroke, so a message can appear partway through typing, for example at the
    ''' sixth digit of 100000.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc2_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc2.TextChanged
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc2.Text) OrElse txtStałeWynagrodzenieMiesiąc2.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text here raises TextChanged again. The routine runs in full on the reset
            ' value before this call goes on, so SumaStałe and the label are updated twice.
            txtStałeWynagrodzenieMiesiąc2.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc2.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            ' The reset value "0,00" is checked again through the nested TextChanged call before
            ' this call continues.
            txtStałeWynagrodzenieMiesiąc2.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc2.Text = "" Then
            txtStałeZasiłekMiesiąc2.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc2.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc2.Value)
        ' Same formula as month 1. For example, 2500 with 10 gives 2500 - 25 * 10 = 2250.
        lblPodstawaStałeWynagrodzenieMiesiąc2.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Sub

    ''' <summary>
    ''' Repeats the month 2 TextChanged handler step for step, so the check can be run without a
    ''' text change. Change both together. Its Text resets also raise that handler.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc2()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc2.Text) OrElse txtStałeWynagrodzenieMiesiąc2.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc2.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc2.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc2.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc2.Text = "" Then
            txtStałeZasiłekMiesiąc2.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc2.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc2.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc2.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

    ''' <summary>
    ''' Month 3 version of the keystroke handler. It keeps the same steps and order as the months
    ''' before it.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc3_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc3.TextChanged
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc3.Text) OrElse txtStałeWynagrodzenieMiesiąc3.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Raises TextChanged again, so the routine runs once more on "0" before continuing.
            txtStałeWynagrodzenieMiesiąc3.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc3.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc3.Text = "" Then
            txtStałeZasiłekMiesiąc3.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc3.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc3.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc3.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month 3 TextChanged handler. Keep the two in step.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc3()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc3.Text) OrElse txtStałeWynagrodzenieMiesiąc3.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc3.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc3.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc3.Text = "" Then
            txtStałeZasiłekMiesiąc3.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc3.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc3.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc3.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

    ''' <summary>
    ''' Month 4 version of the keystroke handler. It keeps the same steps and order as the months
    ''' before it.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc4_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc4.TextChanged
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc4.Text) OrElse txtStałeWynagrodzenieMiesiąc4.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Raises TextChanged again, so the routine runs once more on "0" before continuing.
            txtStałeWynagrodzenieMiesiąc4.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc4.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc4.Text = "" Then
            txtStałeZasiłekMiesiąc4.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc4.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc4.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc4.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month 4 TextChanged handler. Keep the two in step.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc4()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc4.Text) OrElse txtStałeWynagrodzenieMiesiąc4.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc4.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc4.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc4.Text = "" Then
            txtStałeZasiłekMiesiąc4.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc4.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc4.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc4.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

    ''' <summary>
    ''' Month 5 version of the keystroke handler. It keeps the same steps and order as the months
    ''' before it.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc5_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc5.TextChanged
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc5.Text) OrElse txtStałeWynagrodzenieMiesiąc5.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Raises TextChanged again, so the routine runs once more on "0" before continuing.
            txtStałeWynagrodzenieMiesiąc5.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc5.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc5.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc5.Text = "" Then
            txtStałeZasiłekMiesiąc5.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc5.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc5.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc5.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month 5 TextChanged handler. Keep the two in step.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc5()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc5.Text) OrElse txtStałeWynagrodzenieMiesiąc5.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc5.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc5.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc5.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc5.Text = "" Then
            txtStałeZasiłekMiesiąc5.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc5.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc5.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc5.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

    ''' <summary>
    ''' Month 6 version of the keystroke handler. It keeps the same steps and order as the months
    ''' before it.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc6.TextChanged
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc6.Text) OrElse txtStałeWynagrodzenieMiesiąc6.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Raises TextChanged again, so the routine runs once more on "0" before continuing.
            txtStałeWynagrodzenieMiesiąc6.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc6.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc6.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc6.Text = "" Then
            txtStałeZasiłekMiesiąc6.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc6.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc6.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc6.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month 6 TextChanged handler. Keep the two in step.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc6()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc6.Text) OrElse txtStałeWynagrodzenieMiesiąc6.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc6.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc6.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc6.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc6.Text = "" Then
            txtStałeZasiłekMiesiąc6.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc6.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc6.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc6.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

    ''' <summary>
    ''' Month 7 version of the keystroke handler. It keeps the same steps and order as the months
    ''' before it.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc7.TextChanged
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc7.Text) OrElse txtStałeWynagrodzenieMiesiąc7.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Raises TextChanged again, so the routine runs once more on "0" before continuing.
            txtStałeWynagrodzenieMiesiąc7.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc7.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc7.Text = "0,00"
        End If
        ' The benefit box is filled even when only the salary box was edited, so it never stays
        ' empty after this month's salary changes.
        If txtStałeZasiłekMiesiąc7.Text = "" Then
            txtStałeZasiłekMiesiąc7.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc7.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc7.Value)
        ' The NumericUpDown value is read at the moment the salary changes. Changing only the
        ' percentage does not pass through this routine.
        lblPodstawaStałeWynagrodzenieMiesiąc7.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month 7 TextChanged handler. Keep the two in step.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc7()
        'jeżeli nic nie wpisano to sprawdzenie nie będzie prowadzone
        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtStałeWynagrodzenieMiesiąc7.Text) OrElse txtStałeWynagrodzenieMiesiąc7.Text < 0 Then
            'zabezpieczenie przed wprowadzeniem innych wartości niż liczby
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc7.Text = "0"
        ElseIf txtStałeWynagrodzenieMiesiąc7.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeWynagrodzenieMiesiąc7.Text = "0,00"
        End If
        If txtStałeZasiłekMiesiąc7.Text = "" Then
            txtStałeZasiłekMiesiąc7.Text = "0"
        End If
        SumaStałe()
        'Ustanowienie odpowiedników liczbowych dla  komórki tekstowej
        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc7.Text)
        End If
        'Dopisanie odpowiednika liczbowego dla numeric updown
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc7.Value)
        lblPodstawaStałeWynagrodzenieMiesiąc7.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")
    End Function

#End Region

End Class
