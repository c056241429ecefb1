Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in the month 5 benefit box. It checks the text, recomputes the
    ''' totals, then shows the base after the month's percentage is deducted.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc5_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc5.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc5.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc5.Text) OrElse CDbl(txtStałeZasiłekMiesiąc5.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text here raises TextChanged again. The handler re-enters with "0", passes
            ' the checks and computes a zero base, then the outer call carries on.
            txtStałeZasiłekMiesiąc5.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc5.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            ' Like the reset above, this raises TextChanged again, this time with "0,00".
            txtStałeZasiłekMiesiąc5.Text = "0,00"
        End If

        ' This runs before SumaStałeZasiłek, so anything that reads the month 5 salary box during
        ' the sum finds 0 rather than an empty string.
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then txtStałeWynagrodzenieMiesiąc5.Text = "0"

        ' Reached for valid, empty and reset entries alike, so the totals follow the box while the
        ' user is still typing.
        SumaStałeZasiłek()

        ' An empty box counts as 0. The first branch above left it untouched.
        If txtStałeZasiłekMiesiąc5.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            ' By now the text is either one that passed IsNumeric or the zero written by a reset,
            ' because the reset changes Text before this line runs.
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc5.Text)
        End If

        ' The percentage control gives a Decimal. It is turned into Double to match
        ' dblWynagrodzenieBrutto.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc5.Value)
        ' Base = amount minus amount/100 × percent. Example: 2000 with 20 gives 2000 − 20 × 20 =
        ' 1600, shown as 1600,00 under a comma culture because the point in "0.00" follows the
        ' current culture. dblWynagrodzenieBrutto and dblProcent are class fields shared by all
        ' months, so they keep only the last month computed.
        lblPodstawaStałeZasiłekMiesiąc5.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Repeats the month 5 handler's steps so they can run without a text change. It sets no return
    ''' value, so it is called only for its effects.
    ''' </summary>
    Function ZasiłekMiesiąc5()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc5.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc5.Text) OrElse CDbl(txtStałeZasiłekMiesiąc5.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' A reset here also raises the box's TextChanged, so the month 5 handler runs as well.
            txtStałeZasiłekMiesiąc5.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc5.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc5.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then txtStałeWynagrodzenieMiesiąc5.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc5.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc5.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc5.Value)
        lblPodstawaStałeZasiłekMiesiąc5.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Same steps as month 5, bound to the month 6 benefit, salary and percentage controls. Resets
    ''' re-enter this handler in the same way.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc6.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc6.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc6.Text) OrElse CDbl(txtStałeZasiłekMiesiąc6.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc6.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc6.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc6.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then txtStałeWynagrodzenieMiesiąc6.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc6.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc6.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc6.Value)
        lblPodstawaStałeZasiłekMiesiąc6.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Same as ZasiłekMiesiąc5, for the month 6 controls. Any reset also fires the month 6 handler.
    ''' </summary>
    Function ZasiłekMiesiąc6()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc6.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc6.Text) OrElse CDbl(txtStałeZasiłekMiesiąc6.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc6.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc6.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc6.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then txtStałeWynagrodzenieMiesiąc6.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc6.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc6.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc6.Value)
        lblPodstawaStałeZasiłekMiesiąc6.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Same steps as month 5, bound to the month 7 benefit, salary and percentage controls. Resets
    ''' re-enter this handler in the same way.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc7.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc7.Text) OrElse CDbl(txtStałeZasiłekMiesiąc7.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc7.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc7.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc7.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then txtStałeWynagrodzenieMiesiąc7.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc7.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc7.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc7.Value)
        lblPodstawaStałeZasiłekMiesiąc7.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Same as ZasiłekMiesiąc5, for the month 7 controls. Any reset also fires the month 7 handler.
    ''' </summary>
    Function ZasiłekMiesiąc7()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc7.Text) OrElse CDbl(txtStałeZasiłekMiesiąc7.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc7.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc7.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc7.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then txtStałeWynagrodzenieMiesiąc7.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc7.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc7.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc7.Value)
        lblPodstawaStałeZasiłekMiesiąc7.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Same steps as month 5, bound to the month 8 benefit, salary and percentage controls. Resets
    ''' re-enter this handler in the same way.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc8.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc8.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc8.Text) OrElse CDbl(txtStałeZasiłekMiesiąc8.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc8.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc8.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc8.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then txtStałeWynagrodzenieMiesiąc8.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc8.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc8.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc8.Value)
        lblPodstawaStałeZasiłekMiesiąc8.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Same as ZasiłekMiesiąc5, for the month 8 controls. Any reset also fires the month 8 handler.
    ''' </summary>
    Function ZasiłekMiesiąc8()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc8.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc8.Text) OrElse CDbl(txtStałeZasiłekMiesiąc8.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc8.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc8.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc8.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then txtStałeWynagrodzenieMiesiąc8.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc8.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc8.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc8.Value)
        lblPodstawaStałeZasiłekMiesiąc8.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Same steps as month 5, bound to the month 9 benefit, salary and percentage controls. Resets
    ''' re-enter this handler in the same way.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc9.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc9.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc9.Text) OrElse CDbl(txtStałeZasiłekMiesiąc9.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc9.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc9.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc9.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then txtStałeWynagrodzenieMiesiąc9.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc9.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc9.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc9.Value)
        lblPodstawaStałeZasiłekMiesiąc9.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Same as ZasiłekMiesiąc5, for the month 9 controls. Any reset also fires the month 9 handler.
    ''' </summary>
    Function ZasiłekMiesiąc9()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc9.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc9.Text) OrElse CDbl(txtStałeZasiłekMiesiąc9.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc9.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc9.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc9.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then txtStałeWynagrodzenieMiesiąc9.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc9.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc9.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc9.Value)
        lblPodstawaStałeZasiłekMiesiąc9.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Same steps as month 5, bound to the month 10 benefit, salary and percentage controls. Resets
    ''' re-enter this handler in the same way.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc10.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc10.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc10.Text) OrElse CDbl(txtStałeZasiłekMiesiąc10.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc10.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc10.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc10.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then txtStałeWynagrodzenieMiesiąc10.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc10.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc10.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc10.Value)
        lblPodstawaStałeZasiłekMiesiąc10.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Same as ZasiłekMiesiąc5, for the month 10 controls. Any reset also fires the month 10
    ''' handler.
    ''' </summary>
    Function ZasiłekMiesiąc10()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc10.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc10.Text) OrElse CDbl(txtStałeZasiłekMiesiąc10.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc10.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc10.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc10.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then txtStałeWynagrodzenieMiesiąc10.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc10.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc10.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc10.Value)
        lblPodstawaStałeZasiłekMiesiąc10.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Same steps as month 5, bound to the month 11 benefit, salary and percentage controls. Resets
    ''' re-enter this handler in the same way.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc11_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc11.TextChanged


        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc11.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc11.Text) OrElse CDbl(txtStałeZasiłekMiesiąc11.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc11.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc11.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc11.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then txtStałeWynagrodzenieMiesiąc11.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc11.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc11.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc11.Value)
        lblPodstawaStałeZasiłekMiesiąc11.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Same as ZasiłekMiesiąc5, for the month 11 controls. Any reset also fires the month 11
    ''' handler.
    ''' </summary>
    Function ZasiłekMiesiąc11()

        ' ta procedura sprawdza, czy w polu wprowadzono liczbę
        ' jeżeli jest to liczba i mniejsza od 99.999,99 zł to zostanie naliczony zasiłek
        ' jeżeli jest to tekst to pojawi się komunikat, a liczba miesięcy ustawiona na 0
        ' jeżeli jest to liczba od 99.999,99 zł to pojawi się komunikat

        If txtStałeZasiłekMiesiąc11.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc11.Text) OrElse CDbl(txtStałeZasiłekMiesiąc11.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc11.Text = "0"
        ElseIf txtStałeZasiłekMiesiąc11.Text > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc11.Text = "0,00"
        End If

        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then txtStałeWynagrodzenieMiesiąc11.Text = "0"

        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc11.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc11.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc11.Value)
        lblPodstawaStałeZasiłekMiesiąc11.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
End Class
