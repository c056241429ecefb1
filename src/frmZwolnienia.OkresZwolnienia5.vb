' Recomputes the fifth leave period whenever its dates or percent change. Zwolnienie5 checks the
' period against the month of the first period's start and against the end of the fourth period.
' It then writes the day count and calls SumaDni on every path, so the totals track the label.
Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form


    Private Sub dtpOdDo5_TextChanged(sender As Object, e As EventArgs) Handles dtpDo5.ValueChanged, dtpOd5.ValueChanged
        ' Setting the end date raises ValueChanged again, so Zwolnienie5 runs twice after a clamp.
        If dtpDo5.Value < dtpOd5.Value Then
            dtpDo5.Value = dtpOd5.Value
        End If

        Zwolnienie5()
    End Sub

    Private Sub cmbProcent5_TextChanged(sender As Object, e As EventArgs) Handles cmbProcent5.TextChanged
        ' An empty percent only shows a prompt and doesn't stop the recalculation.
        If cmbProcent5.Text = "" Then
            lblKomunikatProcent5.Text = "Wybierz procent!"
        Else
            lblKomunikatProcent5.Text = ""
        End If

        Zwolnienie5()
    End Sub

    Function Zwolnienie5()


        ' With no payment type chosen, the period counts as zero days.
        If rdbWynagrodzenie5.Checked = True Or rdbZasiłek5.Checked = True Or rdbOpiekuńczy5.Checked = True Then
            strMiesiąc = Month(dtpOd1.Text)

            If strMiesiąc = Month(dtpDo5.Text) And strMiesiąc = Month(dtpOd5.Text) Then

                lblKomunikat5.Text = ""
            Else
                lblKomunikat5.Text = "Nieprawidłowy miesiąc!"
                lblIlośćDni5.Text = "0"
                SumaDni()
                Exit Function
            End If

            If dtpOd5.Value <= dtpDo5.Value Then
                lblKomunikat5.Text = ""
            Else
                lblKomunikat5.Text = "Nieprawidłowy zakres dni!"
                lblIlośćDni5.Text = "0"
                SumaDni()
                Exit Function
            End If


            ' Only day numbers are compared: if period four ends on the 10th, this period must
            ' start on the 11th or later.
            If DateAndTime.Day(dtpOd5.Text) > DateAndTime.Day(dtpDo4.Text) Then
                lblKomunikat5.Text = ""
            Else
                lblKomunikat5.Text = "Okresy zwolnień pokrywają się!"
                lblIlośćDni5.Text = "0"
                SumaDni()
                Exit Function
            End If

            ' The count is inclusive, so the 12th to the 15th gives 4 days.
            intIlośćDni5 = DateAndTime.Day(dtpDo5.Text) - DateAndTime.Day(dtpOd5.Text) + 1
            lblIlośćDni5.Text = intIlośćDni5
            SumaDni()

        Else
            lblIlośćDni5.Text = "0"
            lblKomunikat5.Text = ""
            SumaDni()
        End If

    End Function
End Class
