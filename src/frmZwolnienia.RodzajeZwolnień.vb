' Handles the three radio buttons on each of five numbered rows. Each click refills that row's
' cmbProcent list with the percentages allowed for the chosen option. A shared row-1 handler then
' enables row 1's dates and percentage box and sets the enabled, checked and reset states of rows
' 2 to 5. Rows are chained, so a row can only be used once the row before it has a choice. When a
' row is empty, every row after it is reset: checks go off, percentage text and messages go blank,
' and both date pickers return to Today. The row-1 handler ends by calling Zwolnienie1.
Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each per-row handler clears the list before adding, so repeated clicks never pile up
    ''' duplicate entries. The Wynagrodzenie choice offers 80% and 100% and leaves the text empty,
    ''' so the user still has to pick one.
    ''' </summary>
    Private Sub rdbWynagrodzenie1_Click(sender As System.Object, e As System.EventArgs) Handles rdbWynagrodzenie1.Click
        cmbProcent1.Items.Clear()
        cmbProcent1.Text = ""
        cmbProcent1.Items.Add("80%")
        cmbProcent1.Items.Add("100%")
    End Sub

    ''' <summary>
    ''' The Zasiłek choice offers three rates, 70%, 80% and 100%, again with no preselected text.
    ''' </summary>
    Private Sub rdbZasiłek1_Click(sender As System.Object, e As System.EventArgs) Handles rdbZasiłek1.Click
        cmbProcent1.Items.Clear()
        cmbProcent1.Text = ""
        cmbProcent1.Items.Add("70%")
        cmbProcent1.Items.Add("80%")
        cmbProcent1.Items.Add("100%")
    End Sub

    ''' <summary>
    ''' The Opiekuńczy choice allows a single rate, so the text is set straight to 80% and the list
    ''' holds only that entry; no further pick is needed.
    ''' </summary>
    Private Sub rdbOpiekuńczy1_Click(sender As System.Object, e As System.EventArgs) Handles rdbOpiekuńczy1.Click
        cmbProcent1.Items.Clear()
        cmbProcent1.Text = "80%"
        cmbProcent1.Items.Add("80%")
    End Sub

    ''' <summary>
    ''' Rows 2 to 5 repeat the row-1 pattern on their own cmbProcent box, so a change to the offered
    ''' rates must be made in all five copies.
    ''' </summary>
    Private Sub rdbWynagrodzenie2_Click(sender As System.Object, e As System.EventArgs) Handles rdbWynagrodzenie2.Click
        cmbProcent2.Items.Clear()
        cmbProcent2.Text = ""
        cmbProcent2.Items.Add("80%")
        cmbProcent2.Items.Add("100%")
    End Sub

    Private Sub rdbZasiłek2_Click(sender As System.Object, e As System.EventArgs) Handles rdbZasiłek2.Click
        cmbProcent2.Items.Clear()
        cmbProcent2.Text = ""
        cmbProcent2.Items.Add("70%")
        cmbProcent2.Items.Add("80%")
        cmbProcent2.Items.Add("100%")
    End Sub

    Private Sub rdbOpiekuńczy2_Click(sender As System.Object, e As System.EventArgs) Handles rdbOpiekuńczy2.Click
        cmbProcent2.Items.Clear()
        cmbProcent2.Text = "80%"
        cmbProcent2.Items.Add("80%")
    End Sub

    Private Sub rdbWynagrodzenie3_Click(sender As System.Object, e As System.EventArgs) Handles rdbWynagrodzenie3.Click
        cmbProcent3.Items.Clear()
        cmbProcent3.Text = ""
        cmbProcent3.Items.Add("80%")
        cmbProcent3.Items.Add("100%")
    End Sub

    Private Sub rdbZasiłek3_Click(sender As System.Object, e As System.EventArgs) Handles rdbZasiłek3.Click
        cmbProcent3.Items.Clear()
        cmbProcent3.Text = ""
        cmbProcent3.Items.Add("70%")
        cmbProcent3.Items.Add("80%")
        cmbProcent3.Items.Add("100%")
    End Sub

    Private Sub rdbOpiekuńczy3_Click(sender As System.Object, e As System.EventArgs) Handles rdbOpiekuńczy3.Click
        cmbProcent3.Items.Clear()
        cmbProcent3.Text = "80%"
        cmbProcent3.Items.Add("80%")
    End Sub

    Private Sub rdbWynagrodzenie4_Click(sender As System.Object, e As System.EventArgs) Handles rdbWynagrodzenie4.Click
        cmbProcent4.Items.Clear()
        cmbProcent4.Text = ""
        cmbProcent4.Items.Add("80%")
        cmbProcent4.Items.Add("100%")
    End Sub

    Private Sub rdbZasiłek4_Click(sender As System.Object, e As System.EventArgs) Handles rdbZasiłek4.Click
        cmbProcent4.Items.Clear()
        cmbProcent4.Text = ""
        cmbProcent4.Items.Add("70%")
        cmbProcent4.Items.Add("80%")
        cmbProcent4.Items.Add("100%")
    End Sub

    Private Sub rdbOpiekuńczy4_Click(sender As System.Object, e As System.EventArgs) Handles rdbOpiekuńczy4.Click
        cmbProcent4.Items.Clear()
        cmbProcent4.Text = "80%"
        cmbProcent4.Items.Add("80%")
    End Sub

    Private Sub rdbWynagrodzenie5_Click(sender As System.Object, e As System.EventArgs) Handles rdbWynagrodzenie5.Click
        cmbProcent5.Items.Clear()
        cmbProcent5.Text = ""
        cmbProcent5.Items.Add("80%")
        cmbProcent5.Items.Add("100%")
    End Sub

    Private Sub rdbZasiłek5_Click(sender As System.Object, e As System.EventArgs) Handles rdbZasiłek5.Click
        cmbProcent5.Items.Clear()
        cmbProcent5.Text = ""
        cmbProcent5.Items.Add("70%")
        cmbProcent5.Items.Add("80%")
        cmbProcent5.Items.Add("100%")
    End Sub

    Private Sub rdbOpiekuńczy5_Click(sender As System.Object, e As System.EventArgs) Handles rdbOpiekuńczy5.Click
        cmbProcent5.Items.Clear()
        cmbProcent5.Text = "80%"
        cmbProcent5.Items.Add("80%")
    End Sub


    ''' <summary>
    ''' Runs for the same three Click events as the row-1 per-type handlers, so a click on a row-1
    ''' option both refills cmbProcent1 and updates the chain of rows below.
    ''' </summary>
    Private Sub rdbWynagrodzenie1_Zasiłek1_Opiekuńczy1_Click(sender As System.Object, e As System.EventArgs) Handles rdbWynagrodzenie1.Click, rdbZasiłek1.Click, rdbOpiekuńczy1.Click
        dtpOd1.Enabled = True
        dtpDo1.Enabled = True
        cmbProcent1.Enabled = True
        ' The reminder is only ever set here, never cleared when text is present; it stays until
        ' one of the reset blocks below blanks it.
        If cmbProcent1.Text = "" Then
            lblKomunikatProcent1.Text = "Wybierz procent!"
        End If

        ' Row 2 becomes selectable only once row 1 has any option checked.
        If rdbWynagrodzenie1.Checked = True Or rdbZasiłek1.Checked = True Or rdbOpiekuńczy1.Checked = True Then
            rdbWynagrodzenie2.Enabled = True
            rdbZasiłek2.Enabled = True
            rdbOpiekuńczy2.Enabled = True
        Else
            rdbWynagrodzenie2.Enabled = False
            rdbZasiłek2.Enabled = False
            rdbOpiekuńczy2.Enabled = False
        End If

        ' This step comes after the row-2 enabling step so that it overrides it. With Zasiłek
        ' chosen in row 1, the Wynagrodzenie option of every later row is disabled and unchecked,
        ' leaving only Zasiłek and Opiekuńczy available there.
        If rdbZasiłek1.Checked = True Then
            rdbWynagrodzenie2.Enabled = False
            rdbWynagrodzenie3.Enabled = False
            rdbWynagrodzenie4.Enabled = False
            rdbWynagrodzenie5.Enabled = False

            rdbWynagrodzenie2.Checked = False
            rdbWynagrodzenie3.Checked = False
            rdbWynagrodzenie4.Checked = False
            rdbWynagrodzenie5.Checked = False
        End If

        ' An empty row 1 resets everything below it: rows 2 to 5 are unchecked and disabled, every
        ' rate text and message is blanked, and all ten date pickers go back to Today. Only the
        ' combo boxes' text is cleared, not their item lists, and row 1's own pickers stay
        ' enabled.
        If rdbWynagrodzenie1.Checked = False And rdbZasiłek1.Checked = False And rdbOpiekuńczy1.Checked = False Then
            btnAnuluj1.Enabled = False
            rdbWynagrodzenie2.Checked = False
            rdbZasiłek2.Checked = False
            rdbOpiekuńczy2.Checked = False

            rdbWynagrodzenie2.Enabled = False
            rdbZasiłek2.Enabled = False
            rdbOpiekuńczy2.Enabled = False

            rdbWynagrodzenie3.Enabled = False
            rdbZasiłek3.Enabled = False
            rdbOpiekuńczy3.Enabled = False

            rdbWynagrodzenie4.Enabled = False
            rdbZasiłek4.Enabled = False
            rdbOpiekuńczy4.Enabled = False

            rdbWynagrodzenie5.Enabled = False
            rdbZasiłek5.Enabled = False
            rdbOpiekuńczy5.Enabled = False

            cmbProcent1.Text = ""
            cmbProcent2.Text = ""
            cmbProcent3.Text = ""
            cmbProcent4.Text = ""
            cmbProcent5.Text = ""
            lblKomunikatProcent1.Text = ""
            lblKomunikatProcent2.Text = ""
            lblKomunikatProcent3.Text = ""
            lblKomunikatProcent4.Text = ""
            lblKomunikatProcent5.Text = ""
            ' Today carries no time part, so each picker is reset to midnight of the current date.
            dtpDo1.Value = Today
            dtpDo2.Value = Today
            dtpDo3.Value = Today
            dtpDo4.Value = Today
            dtpDo5.Value = Today
            dtpOd1.Value = Today
            dtpOd2.Value = Today
            dtpOd3.Value = Today
            dtpOd4.Value = Today
            dtpOd5.Value = Today
        Else
            ' btnAnuluj1 is usable only while row 1 has a choice.
            btnAnuluj1.Enabled = True
        End If

        ' Each later block checks one row and, if it is empty, resets only the rows after it.
        ' Because the blocks run top to bottom, unchecking row 2 in the block above makes this
        ' condition true and the reset carries on. For example, an empty row 1 also triggers the
        ' blocks for rows 2, 3 and 4.
        If rdbWynagrodzenie2.Checked = False And rdbZasiłek2.Checked = False And rdbOpiekuńczy2.Checked = False Then
            btnAnuluj2.Enabled = False

            rdbWynagrodzenie3.Checked = False
            rdbZasiłek3.Checked = False
            rdbOpiekuńczy3.Checked = False
            rdbWynagrodzenie3.Enabled = False
            rdbZasiłek3.Enabled = False
            rdbOpiekuńczy3.Enabled = False

            rdbWynagrodzenie4.Checked = False
            rdbZasiłek4.Checked = False
            rdbOpiekuńczy4.Checked = False
            rdbWynagrodzenie4.Enabled = False
            rdbZasiłek4.Enabled = False
            rdbOpiekuńczy4.Enabled = False

            rdbWynagrodzenie5.Checked = False
            rdbZasiłek5.Checked = False
            rdbOpiekuńczy5.Checked = False
            rdbWynagrodzenie5.Enabled = False
            rdbZasiłek5.Enabled = False
            rdbOpiekuńczy5.Enabled = False

            cmbProcent2.Text = ""
            cmbProcent3.Text = ""
            cmbProcent4.Text = ""
            cmbProcent5.Text = ""
            lblKomunikatProcent2.Text = ""
            lblKomunikatProcent3.Text = ""
            lblKomunikatProcent4.Text = ""
            lblKomunikatProcent5.Text = ""
            dtpDo2.Value = Today
            dtpDo3.Value = Today
            dtpDo4.Value = Today
            dtpDo5.Value = Today
            dtpOd2.Value = Today
            dtpOd3.Value = Today
            dtpOd4.Value = Today
            dtpOd5.Value = Today
        Else
            btnAnuluj2.Enabled = True
        End If

        ' Same reset one step further down: a row 3 with no choice clears and disables rows 4 and
        ' 5 while leaving rows 1 and 2 as they are.
        If rdbWynagrodzenie3.Checked = False And rdbZasiłek3.Checked = False And rdbOpiekuńczy3.Checked = False Then
            btnAnuluj3.Enabled = False
            rdbWynagrodzenie4.Checked = False
            rdbZasiłek4.Checked = False
            rdbOpiekuńczy4.Checked = False
            rdbWynagrodzenie4.Enabled = False
            rdbZasiłek4.Enabled = False
            rdbOpiekuńczy4.Enabled = False

            rdbWynagrodzenie5.Checked = False
            rdbZasiłek5.Checked = False
            rdbOpiekuńczy5.Checked = False
            rdbWynagrodzenie5.Enabled = False
            rdbZasiłek5.Enabled = False
            rdbOpiekuńczy5.Enabled = False

            cmbProcent3.Text = ""
            cmbProcent4.Text = ""
            cmbProcent5.Text = ""
            lblKomunikatProcent3.Text = ""
            lblKomunikatProcent4.Text = ""
            lblKomunikatProcent5.Text = ""
            dtpDo3.Value = Today
            dtpDo4.Value = Today
            dtpDo5.Value = Today
            dtpOd3.Value = Today
            dtpOd4.Value = Today
            dtpOd5.Value = Today
        Else
            btnAnuluj3.Enabled = True
        End If

        ' An empty row 4 clears only row 5, the last row in the chain.
        If rdbWynagrodzenie4.Checked = False And rdbZasiłek4.Checked = False And rdbOpiekuńczy4.Checked = False Then
            btnAnuluj4.Enabled = False
            rdbWynagrodzenie5.Checked = False
            rdbZasiłek5.Checked = False
            rdbOpiekuńczy5.Checked = False
            rdbWynagrodzenie5.Enabled = False
            rdbZasiłek5.Enabled = False
            rdbOpiekuńczy5.Enabled = False

            cmbProcent4.Text = ""
            cmbProcent5.Text = ""
            lblKomunikatProcent4.Text = ""
            lblKomunikatProcent5.Text = ""
            dtpDo4.Value = Today
            dtpDo5.Value = Today
            dtpOd4.Value = Today
            dtpOd5.Value = Today
        Else
            btnAnuluj4.Enabled = True
        End If
        ' Row 5 has no row after it, so only its own cancel button is toggled.
        If rdbWynagrodzenie5.Checked = False And rdbZasiłek5.Checked = False And rdbOpiekuńczy5.Checked = False Then
            btnAnuluj5.Enabled = False
        Else
            btnAnuluj5.Enabled = True
        End If
        ' Zwolnienie1 is called last, after every enabled, checked, text and date state above has
        ' been settled.
        Zwolnienie1()
    End Sub


End Class
