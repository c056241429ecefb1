' Keeps the day counts of months III and IV consistent with each month's required days. Each
' TextChanged handler clears text that JestLiczbąDni rejects, reparses the month's six counts
' (blank or bad text gives 0) and paints the boxes black when worked plus absence days equal the
' required days, or red with a message in the shared lblKomunikatIlośćDni while the month's
' checkbox is checked. The unexcused-day handlers, month III's required-day handler and month IV's
' worked-day handler also recompute that checkbox from a half-of-required threshold. Writing a
' box's Text raises its TextChanged, so handlers nest inside one another and the outermost check
' runs last.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    '********************************************************************************************************************************MIESIĄC III
#Region "Miesiąc III"
    ''' <summary>
    ''' Runs on every edit of txtNieusprawiedliwiona3. Unlike the other month III absence handlers
    ''' here, it also recomputes chbMiesiąc3, because unexcused days count toward the
    ''' half-of-required threshold together with worked days.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona3_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona3.TextChanged
        Dim kolor As Drawing.Color
        Dim maxMożliwieOpłacany As Integer
        Dim dniSumaBezOpieki As Integer
        Dim istotnyDzień As Integer
        ' An empty box is accepted without a message, so the user can clear it while typing; it
        ' counts as 0 in every sum below.
        If txtNieusprawiedliwiona3.Text = "" Then
        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona3.Text) Then
            ' Only whole numbers of 0 or more are accepted, because every sum below parses the box
            ' with Integer.TryParse.
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Setting Text raises TextChanged again, so this handler re-enters with "" and
            ' finishes a full pass with 0 days; then the outer call continues, also reading "".
            txtNieusprawiedliwiona3.Text = ""
        End If

        ' Worked days for month III; a blank box counts as 0.
        If txtPrzepracowałMiesiąc3.Text = "" Then
            istotnyDzień = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        End If

        ' Required days; blank or non-numeric text parses as 0. With 0 required the threshold test
        ' below compares a non-negative sum with 0, which is never smaller, so the month ends
        ' checked.
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)

        If txtNieusprawiedliwiona3.Text = "" Then
            dniSumaBezOpieki = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona3.Text, dniSumaBezOpieki)
        End If

        ' "/" is floating-point division in Visual Basic, so an odd required count gives a half
        ' day. With 21 required, 10 worked plus 0 unexcused is 10 < 10.5, which unchecks the
        ' month, while 11 checks it. Exactly half of an even count, e.g. 10 of 20, also checks it.
        If (istotnyDzień + dniSumaBezOpieki) < (maxMożliwieOpłacany / 2) Then
            chbMiesiąc3.Checked = False
        Else
            chbMiesiąc3.Checked = True
            ' Only the checking branch touches Enabled, so a disabled checkbox becomes usable once
            ' the threshold is met; the unchecking branch leaves Enabled as it was.
            chbMiesiąc3.Enabled = True
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        ' The five absence kinds are read fresh from their boxes, so values that nested handlers
        ' have just written are included.
        Dim choroba As Integer
        Integer.TryParse(txtChoroba3.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński3.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka3.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny3.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona3.Text, nieusprawiedliwiona)

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)
        ' The month balances when worked days plus all five absence counts equal the required
        ' days. For example, 21 required with 15 worked, 4 in txtChoroba3 and 2 in txtOpieka3
        ' gives 21, and every box turns black.
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Black
            txtMacierzyński3.ForeColor = Drawing.Color.Black
            txtChoroba3.ForeColor = Drawing.Color.Black
            txtOpieka3.ForeColor = Drawing.Color.Black
            txtBezpłatny3.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Black
            ' lblKomunikatIlośćDni is shared by months III and IV, so a balanced month clears the
            ' message even if the other month is still out of balance.
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc3.Checked = True Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Red
            txtMacierzyński3.ForeColor = Drawing.Color.Red
            txtChoroba3.ForeColor = Drawing.Color.Red
            txtOpieka3.ForeColor = Drawing.Color.Red
            txtBezpłatny3.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Leaving a blank box writes "0". That raises TextChanged and reruns the check with an
    ''' explicit zero, so the box never stays blank after focus moves away.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona3_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona3.Leave
        If txtNieusprawiedliwiona3.Text = "" Then
            txtNieusprawiedliwiona3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Validates txtMacierzyński3 and reruns only the month III sum check. chbMiesiąc3 is read
    ''' here, not recomputed, so it reflects the last edit that did recompute it.
    ''' </summary>
    Private Sub txtMacierzyński3_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński3.TextChanged
        Dim kolor As Drawing.Color
        If txtMacierzyński3.Text = "" Then
        ElseIf Not JestLiczbąDni(txtMacierzyński3.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing the box re-enters this handler through TextChanged, and the nested pass
            ' treats the box as 0 days.
            txtMacierzyński3.Text = ""
        Else
        End If

        ' All six counts are parsed regardless of which box changed. A failed TryParse leaves 0,
        ' so blank boxes count as no days.
        Dim istotnyDzień As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba3.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński3.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka3.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny3.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona3.Text, nieusprawiedliwiona)
        Dim maxMożliwieOpłacany As Integer
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Black
            txtMacierzyński3.ForeColor = Drawing.Color.Black
            txtChoroba3.ForeColor = Drawing.Color.Black
            txtOpieka3.ForeColor = Drawing.Color.Black
            txtBezpłatny3.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc3.Checked = True Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Red
            txtMacierzyński3.ForeColor = Drawing.Color.Red
            txtChoroba3.ForeColor = Drawing.Color.Red
            txtOpieka3.ForeColor = Drawing.Color.Red
            txtBezpłatny3.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Fills a blank with "0" on exit; the resulting TextChanged reruns the check above with that
    ''' zero.
    ''' </summary>
    Private Sub txtMacierzyński3_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński3.Leave
        If txtMacierzyński3.Text = "" Then
            txtMacierzyński3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the txtMacierzyński3 handler: validate, reparse all six counts,
    ''' then color by the sum. It does not change chbMiesiąc3.
    ''' </summary>
    Private Sub txtOpieka3_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka3.TextChanged
        Dim kolor As Drawing.Color
        If txtOpieka3.Text = "" Then
        ElseIf Not JestLiczbąDni(txtOpieka3.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka3.Text = ""
        Else
        End If
        Dim istotnyDzień As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba3.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński3.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka3.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny3.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona3.Text, nieusprawiedliwiona)
        Dim maxMożliwieOpłacany As Integer
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)
        ' With 20 required, 18 worked and 2 in txtOpieka3, the sum is 20 and the month turns
        ' black. Typing 3 instead gives 21, which is over and turns red only while chbMiesiąc3 is
        ' checked.
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Black
            txtMacierzyński3.ForeColor = Drawing.Color.Black
            txtChoroba3.ForeColor = Drawing.Color.Black
            txtOpieka3.ForeColor = Drawing.Color.Black
            txtBezpłatny3.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc3.Checked = True Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Red
            txtMacierzyński3.ForeColor = Drawing.Color.Red
            txtChoroba3.ForeColor = Drawing.Color.Red
            txtOpieka3.ForeColor = Drawing.Color.Red
            txtBezpłatny3.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' A blank care box becomes "0" when focus leaves, which triggers the handler above once more.
    ''' </summary>
    Private Sub txtOpieka3_Leave(sender As Object, e As EventArgs) Handles txtOpieka3.Leave
        If txtOpieka3.Text = "" Then
            txtOpieka3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Unpaid days count in the equality check like every other absence. They do not count in the
    ''' half-of-required test, which uses only worked and unexcused days.
    ''' </summary>
    Private Sub txtBezpłatny3_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny3.TextChanged
        Dim kolor As Drawing.Color
        If txtBezpłatny3.Text = "" Then
        ElseIf Not JestLiczbąDni(txtBezpłatny3.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny3.Text = ""
        Else
        End If

        Dim istotnyDzień As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba3.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński3.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka3.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny3.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona3.Text, nieusprawiedliwiona)
        Dim maxMożliwieOpłacany As Integer
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Black
            txtMacierzyński3.ForeColor = Drawing.Color.Black
            txtChoroba3.ForeColor = Drawing.Color.Black
            txtOpieka3.ForeColor = Drawing.Color.Black
            txtBezpłatny3.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Black
            ' Clearing the label here also removes a message that month IV may have set.
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc3.Checked = True Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Red
            txtMacierzyński3.ForeColor = Drawing.Color.Red
            txtChoroba3.ForeColor = Drawing.Color.Red
            txtOpieka3.ForeColor = Drawing.Color.Red
            txtBezpłatny3.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Writes "0" into a blank unpaid box on exit, and its TextChanged recolors the month.
    ''' </summary>
    Private Sub txtBezpłatny3_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny3.Leave
        If txtBezpłatny3.Text = "" Then
            txtBezpłatny3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Runs when month III's required days change. When worked days are filled in, it puts "0" into
    ''' txtChoroba3, then recomputes chbMiesiąc3 against the new half and reruns the sum check.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc3_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc3.TextChanged
        Dim kolor As Drawing.Color
        Dim maxMożliwieOpłacany As Integer
        Dim dniSumaBezOpieki As Integer
        Dim istotnyDzień As Integer
        ' When txtPrzepracowałMiesiąc3 is blank, txtChoroba3 is left untouched.
        If txtPrzepracowałMiesiąc3.Text = "" Then
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)
            ' Either branch leaves txtChoroba3 holding "0", the first through implicit
            ' Integer-to-String conversion. The write raises TextChanged on txtChoroba3 before the
            ' checkbox and sum are recomputed below.
            If istotnyDzień <= maxMożliwieOpłacany Then
                Me.txtChoroba3.Text = 0
            Else
                txtChoroba3.Text = "0"
            End If
        End If

        If txtPrzepracowałMiesiąc3.Text = "" Then
            istotnyDzień = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        End If

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)

        If txtNieusprawiedliwiona3.Text = "" Then
            dniSumaBezOpieki = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona3.Text, dniSumaBezOpieki)
        End If

        ' A new required count moves the threshold. For example, changing 20 to 22 moves the half
        ' from 10 to 11, so 10 worked days with 0 unexcused now unchecks the month.
        If (istotnyDzień + dniSumaBezOpieki) < (maxMożliwieOpłacany / 2) Then
            chbMiesiąc3.Checked = False
        Else
            chbMiesiąc3.Checked = True
            chbMiesiąc3.Enabled = True
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, istotnyDzień)
        Dim choroba As Integer
        ' txtChoroba3 was just reset whenever worked days were filled in, so sickness counts as 0
        ' in that case.
        Integer.TryParse(txtChoroba3.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński3.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka3.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny3.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona3.Text, nieusprawiedliwiona)

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, maxMożliwieOpłacany)
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Black
            txtMacierzyński3.ForeColor = Drawing.Color.Black
            txtChoroba3.ForeColor = Drawing.Color.Black
            txtOpieka3.ForeColor = Drawing.Color.Black
            txtBezpłatny3.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc3.Checked = True Then
            txtPrzepracowałMiesiąc3.ForeColor = Drawing.Color.Red
            txtMacierzyński3.ForeColor = Drawing.Color.Red
            txtChoroba3.ForeColor = Drawing.Color.Red
            txtOpieka3.ForeColor = Drawing.Color.Red
            txtBezpłatny3.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona3.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
#End Region
    '********************************************************************************************************************************MIESIĄC IV
#Region "Miesiąc IV"
    ''' <summary>
    ''' Month IV worked-days handler. Besides validating, any accepted entry resets all five absence
    ''' boxes to "0", so absences are re-entered after worked days change. Each write raises that
    ''' box's TextChanged, so those checks can run before this handler's own.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc4_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc4.TextChanged
        Dim kolor As Drawing.Color
        Dim maxMożliwieOpłacany As Integer
        Dim dniSumaBezOpieki As Integer
        Dim istotnyDzień As Integer
        If txtPrzepracowałMiesiąc4.Text = "" Then
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtPrzepracowałMiesiąc4.Text = ""
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)
            ' Whether worked days are below the required count or not, all five absence boxes
            ' receive "0"; the writes go sickness, maternity, unpaid, care, then unexcused.
            If istotnyDzień < maxMożliwieOpłacany Then
                ' Assigning the Integer 0 converts it to the text "0".
                Me.txtChoroba4.Text = 0
                Me.txtMacierzyński4.Text = "0"
                Me.txtBezpłatny4.Text = "0"
                Me.txtOpieka4.Text = "0"
                Me.txtNieusprawiedliwiona4.Text = "0"
            Else
                txtChoroba4.Text = "0"
                Me.txtMacierzyński4.Text = "0"
                Me.txtBezpłatny4.Text = "0"
                Me.txtOpieka4.Text = "0"
                Me.txtNieusprawiedliwiona4.Text = "0"
            End If
        End If

        ' A rejected entry was cleared above, so it is handled here as 0 worked days.
        If txtPrzepracowałMiesiąc4.Text = "" Then
            istotnyDzień = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        End If

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)

        If txtNieusprawiedliwiona4.Text = "" Then
            dniSumaBezOpieki = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona4.Text, dniSumaBezOpieki)
        End If

        ' After the reset, unexcused days are 0 whenever the entry was accepted, so the test
        ' reduces to worked days against half the required: 9 of 20 unchecks the month, 10 checks
        ' it.
        If (istotnyDzień + dniSumaBezOpieki) < (maxMożliwieOpłacany / 2) Then
            chbMiesiąc4.Checked = False
        Else
            chbMiesiąc4.Checked = True
            chbMiesiąc4.Enabled = True
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba4.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński4.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka4.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny4.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona4.Text, nieusprawiedliwiona)

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)
        ' Unlike the other handlers, an unchecked chbMiesiąc4 also takes this black branch, so
        ' unchecking the month here clears its red marking and the shared message. Example: 20
        ' required and 15 worked with absences just zeroed gives 15 ≠ 20, and since 15 ≥ 10 the
        ' month is checked, so the boxes turn red.
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany OrElse chbMiesiąc4.Checked = False Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Black
            txtMacierzyński4.ForeColor = Drawing.Color.Black
            txtChoroba4.ForeColor = Drawing.Color.Black
            txtOpieka4.ForeColor = Drawing.Color.Black
            txtBezpłatny4.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Red
            txtMacierzyński4.ForeColor = Drawing.Color.Red
            txtChoroba4.ForeColor = Drawing.Color.Red
            txtOpieka4.ForeColor = Drawing.Color.Red
            txtBezpłatny4.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' On exit a blank worked-days box becomes "0". Its TextChanged then resets the absence boxes
    ''' to "0" as well.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc4_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc4.Leave
        If txtPrzepracowałMiesiąc4.Text = "" Then
            txtPrzepracowałMiesiąc4.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Validates txtChoroba4 and recolors month IV. When the worked-days handler writes "0" here,
    ''' this handler can run in the middle of that one, using the new worked count and whatever
    ''' absence boxes have not yet been reset.
    ''' </summary>
    Private Sub txtChoroba4_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba4.TextChanged
        Dim kolor As Drawing.Color
        If txtChoroba4.Text = "" Then
        ElseIf Not JestLiczbąDni(txtChoroba4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba4.Text = ""
        Else
        End If
        Dim istotnyDzień As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba4.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński4.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka4.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny4.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona4.Text, nieusprawiedliwiona)
        Dim maxMożliwieOpłacany As Integer
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)
        ' With 22 required and 22 worked, zero absences balance the month. Any sickness day then
        ' makes 23, which turns the boxes red while chbMiesiąc4 is checked.
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Black
            txtMacierzyński4.ForeColor = Drawing.Color.Black
            txtChoroba4.ForeColor = Drawing.Color.Black
            txtOpieka4.ForeColor = Drawing.Color.Black
            txtBezpłatny4.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Red
            txtMacierzyński4.ForeColor = Drawing.Color.Red
            txtChoroba4.ForeColor = Drawing.Color.Red
            txtOpieka4.ForeColor = Drawing.Color.Red
            txtBezpłatny4.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Replaces a blank sickness box with "0" when focus leaves.
    ''' </summary>
    Private Sub txtChoroba4_Leave(sender As Object, e As EventArgs) Handles txtChoroba4.Leave
        If txtChoroba4.Text = "" Then
            txtChoroba4.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Like its month III counterpart, this handler recomputes chbMiesiąc4 because unexcused days
    ''' count toward the half threshold. It is the last box the worked-days handler resets, so its
    ''' nested run sees all five absences already at 0.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona4_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona4.TextChanged
        Dim kolor As Drawing.Color
        Dim maxMożliwieOpłacany As Integer
        Dim dniSumaBezOpieki As Integer
        Dim istotnyDzień As Integer
        If txtNieusprawiedliwiona4.Text = "" Then
        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' The cleared text re-enters this handler, and the threshold is then computed with 0
            ' unexcused days.
            txtNieusprawiedliwiona4.Text = ""
        End If

        If txtPrzepracowałMiesiąc4.Text = "" Then
            istotnyDzień = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        End If

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)

        If txtNieusprawiedliwiona4.Text = "" Then
            dniSumaBezOpieki = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona4.Text, dniSumaBezOpieki)
        End If

        ' With 20 required, 6 worked and 4 unexcused make 10, which is not below 10, so the month
        ' stays checked; 3 unexcused gives 9 and unchecks it.
        If (istotnyDzień + dniSumaBezOpieki) < (maxMożliwieOpłacany / 2) Then
            chbMiesiąc4.Checked = False
        Else
            chbMiesiąc4.Checked = True
            chbMiesiąc4.Enabled = True
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba4.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński4.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka4.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny4.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona4.Text, nieusprawiedliwiona)

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)
        ' Here an unchecked month with an unbalanced sum keeps its old colors, whereas the month
        ' IV worked-days handler forces black in that case.
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Black
            txtMacierzyński4.ForeColor = Drawing.Color.Black
            txtChoroba4.ForeColor = Drawing.Color.Black
            txtOpieka4.ForeColor = Drawing.Color.Black
            txtBezpłatny4.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Red
            txtMacierzyński4.ForeColor = Drawing.Color.Red
            txtChoroba4.ForeColor = Drawing.Color.Red
            txtOpieka4.ForeColor = Drawing.Color.Red
            txtBezpłatny4.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Writes "0" into a blank unexcused box on exit, so the threshold and sum are recomputed with
    ''' it.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona4_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona4.Leave
        If txtNieusprawiedliwiona4.Text = "" Then
            txtNieusprawiedliwiona4.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Validates txtMacierzyński4 and reruns the month IV sum check, reading chbMiesiąc4 without
    ''' recomputing it.
    ''' </summary>
    Private Sub txtMacierzyński4_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński4.TextChanged
        Dim kolor As Drawing.Color
        If txtMacierzyński4.Text = "" Then
        ElseIf Not JestLiczbąDni(txtMacierzyński4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMacierzyński4.Text = ""
        Else
        End If
        Dim istotnyDzień As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba4.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński4.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka4.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny4.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona4.Text, nieusprawiedliwiona)
        Dim maxMożliwieOpłacany As Integer
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Black
            txtMacierzyński4.ForeColor = Drawing.Color.Black
            txtChoroba4.ForeColor = Drawing.Color.Black
            txtOpieka4.ForeColor = Drawing.Color.Black
            txtBezpłatny4.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Red
            txtMacierzyński4.ForeColor = Drawing.Color.Red
            txtChoroba4.ForeColor = Drawing.Color.Red
            txtOpieka4.ForeColor = Drawing.Color.Red
            txtBezpłatny4.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' A blank maternity box becomes "0" on exit, and its TextChanged reruns the month IV check.
    ''' </summary>
    Private Sub txtMacierzyński4_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński4.Leave
        If txtMacierzyński4.Text = "" Then
            txtMacierzyński4.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Like the other month IV absence handlers, this one leaves chbMiesiąc4 alone. During a
    ''' worked-days edit it runs before txtNieusprawiedliwiona4 is reset, and its interim colors are
    ''' overwritten when the worked-days handler reaches its own check.
    ''' </summary>
    Private Sub txtOpieka4_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka4.TextChanged
        Dim kolor As Drawing.Color
        If txtOpieka4.Text = "" Then
        ElseIf Not JestLiczbąDni(txtOpieka4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka4.Text = ""
        Else
        End If
        Dim istotnyDzień As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, istotnyDzień)
        Dim choroba As Integer
        Integer.TryParse(txtChoroba4.Text, choroba)
        Dim macierzyński As Integer
        Integer.TryParse(txtMacierzyński4.Text, macierzyński)
        Dim opieka As Integer
        Integer.TryParse(txtOpieka4.Text, opieka)
        Dim bezpłatny As Integer
        Integer.TryParse(txtBezpłatny4.Text, bezpłatny)
        Dim nieusprawiedliwiona As Integer
        Integer.TryParse(txtNieusprawiedliwiona4.Text, nieusprawiedliwiona)
        Dim maxMożliwieOpłacany As Integer
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, maxMożliwieOpłacany)
        ' Uses the same equality rule as the other handlers: the month is balanced only when the
        ' six counts add up exactly to the required days.
        If (istotnyDzień + choroba + macierzyński + opieka + bezpłatny + nieusprawiedliwiona) = maxMożliwieOpłacany Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Black
            txtMacierzyński4.ForeColor = Drawing.Color.Black
            txtChoroba4.ForeColor = Drawing.Color.Black
            txtOpieka4.ForeColor = Drawing.Color.Black
            txtBezpłatny4.ForeColor = Drawing.Color.Black
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Drawing.Color.Red
            txtMacierzyński4.ForeColor = Drawing.Color.Red
            txtChoroba4.ForeColor = Drawing.Color.Red
            txtOpieka4.ForeColor = Drawing.Color.Red
            txtBezpłatny4.ForeColor = Drawing.Color.Red
            txtNieusprawiedliwiona4.ForeColor = Drawing.Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
#End Region

End Class
