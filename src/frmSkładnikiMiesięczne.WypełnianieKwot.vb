' Lets the user type a fixed salary base and a sick-benefit base once, for month 1, and copies
' both into every later month that qualifies. Control enters only through the button click. The
' handler reads month 1's two text boxes and writes the matching boxes of months 2 to 12, never
' changing month 1 itself. Values move as raw text, with no parsing or formatting.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

#Region "Przycisk Wpełnij kwoty dla każdego miesiąca"

    ''' <summary>
    ''' Runs only when the button is clicked. It either shows a warning or does the copy, never
    ''' both.
    ''' </summary>
    Private Sub btnWypełnijKwoty_Click(sender As System.Object, e As System.EventArgs) Handles btnWypełnijKwoty.Click
        ' The check compares exact strings, so it blocks only when both boxes hold "0,00". Any
        ' other text passes and is copied as it stands, including an empty box, "0" or "0.00". If
        ' only one box is "0,00", say salary "0,00" and benefit "150,00", the copy still runs and
        ' later months get salary "0,00".
        If txtStałeZasiłekMiesiąc1.Text = "0,00" And txtStałeWynagrodzenieMiesiąc1.Text = "0,00" Then
            ' The warning names month 1 by its label text, so the user sees which month's boxes to
            ' fill.
            MsgBox("Kopiowane kwoty nie zostały jeszcze wprowadzone!" + vbCrLf + "Wprowadź wartość wynagrodzenia w polu dla podstaw wynagrodzenia lub zasiłku chorobowego dla miesiąca: " + lblMiesiąc1.Text)
        Else
            ' A month gets the amounts only when its label has text, meaning the month is shown,
            ' its days-worked box is not empty (any text counts, even "0") and it is ticked, that
            ' is counted in the average. Months that fail this test keep their existing amounts.
            ' The same test repeats for each month up to 12.
            If lblMiesiąc2.Text <> "" And txtPrzepracowałMiesiąc2.Text <> "" And chbMiesiąc2.Checked Then
                ' Order is irrelevant here because both assignments read only from month 1's
                ' boxes.
                txtStałeWynagrodzenieMiesiąc2.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc2.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            ' Each month is tested against its own controls and copies from month 1 directly. If
            ' month 2 is skipped, month 3 still receives the amounts.
            If lblMiesiąc3.Text <> "" And txtPrzepracowałMiesiąc3.Text <> "" And chbMiesiąc3.Checked Then
                txtStałeWynagrodzenieMiesiąc3.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc3.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc4.Text <> "" And txtPrzepracowałMiesiąc4.Text <> "" And chbMiesiąc4.Checked Then
                txtStałeWynagrodzenieMiesiąc4.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc4.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc5.Text <> "" And txtPrzepracowałMiesiąc5.Text <> "" And chbMiesiąc5.Checked Then
                txtStałeWynagrodzenieMiesiąc5.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc5.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc6.Text <> "" And txtPrzepracowałMiesiąc6.Text <> "" And chbMiesiąc6.Checked Then
                txtStałeWynagrodzenieMiesiąc6.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc6.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc7.Text <> "" And txtPrzepracowałMiesiąc7.Text <> "" And chbMiesiąc7.Checked Then
                txtStałeWynagrodzenieMiesiąc7.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc7.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc8.Text <> "" And txtPrzepracowałMiesiąc8.Text <> "" And chbMiesiąc8.Checked Then
                txtStałeWynagrodzenieMiesiąc8.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc8.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc9.Text <> "" And txtPrzepracowałMiesiąc9.Text <> "" And chbMiesiąc9.Checked Then
                txtStałeWynagrodzenieMiesiąc9.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc9.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc10.Text <> "" And txtPrzepracowałMiesiąc10.Text <> "" And chbMiesiąc10.Checked Then
                txtStałeWynagrodzenieMiesiąc10.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc10.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc11.Text <> "" And txtPrzepracowałMiesiąc11.Text <> "" And chbMiesiąc11.Checked Then
                txtStałeWynagrodzenieMiesiąc11.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc11.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
            If lblMiesiąc12.Text <> "" And txtPrzepracowałMiesiąc12.Text <> "" And chbMiesiąc12.Checked Then
                ' Month 12 closes the chain. Month 1 is never modified, so clicking again gives
                ' the same result as clicking once.
                txtStałeWynagrodzenieMiesiąc12.Text = txtStałeWynagrodzenieMiesiąc1.Text
                txtStałeZasiłekMiesiąc12.Text = txtStałeZasiłekMiesiąc1.Text
            Else
            End If
        End If
    End Sub

#End Region

End Class
