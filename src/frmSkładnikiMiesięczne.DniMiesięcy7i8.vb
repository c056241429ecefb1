' Keeps the day counts of months 7 and 8 consistent while the user types. Each TextChanged handler
' first rejects a bad entry, then adds the worked days and the five absence counts and compares
' the total with the required days for the same month. A balanced month turns its six boxes black
' and clears lblKomunikatIlośćDni. An unbalanced month turns them red and shows the warning, but
' only while its chbMiesiąc checkbox is ticked. The worked, required and unjustified-absence
' handlers also tick or untick that checkbox by comparing worked plus unjustified days with half
' the required days, and Leave handlers put "0" back into an emptied box.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the month 7 unjustified-absence box, then decides whether month 7 is ticked, then
    ''' recolours the month 7 boxes from the day sum, in that order.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona7_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona7.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        ' An empty box is left alone so the user can clear it while typing. It counts as 0 in the
        ' sums below, and the Leave handler writes "0" into it once focus moves away.
        If txtNieusprawiedliwiona7.Text = "" Then
        Else

            ' Only a whole number of 0 or more is accepted, because every sum below reads this box
            ' with Integer.TryParse.
            If Not JestLiczbąDni(txtNieusprawiedliwiona7.Text) Then

                ' Clearing the box raises this same TextChanged again with empty text. That nested
                ' run skips validation and does the whole check with this box as 0. It finishes
                ' before the steps below run a second time with the same empty text.
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                txtNieusprawiedliwiona7.Text = ""

            End If

        End If

        ' Integer.TryParse leaves 0 in its variable for empty or non-numeric text, so the explicit
        ' empty-text branches give the same value that parsing alone would.
        If txtPrzepracowałMiesiąc7.Text = "" Then intPrzepracowałMiesiac = 0 Else Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        ' A required-days box that does not parse counts as 0. The half threshold below then
        ' becomes 0, so the month is always ticked.
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)
        If txtNieusprawiedliwiona7.Text = "" Then intNieusprawiedliwiona = 0 Else Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)

        ' The / operator divides as floating point, so an odd required count gives a half-day
        ' threshold. With 21 required days the threshold is 10.5: 10 worked plus 0 unjustified
        ' unticks the month, and 11 ticks it. With 20 required days, 10 already ticks it.
        If intPrzepracowałMiesiac + intNieusprawiedliwiona < (intMiałPrzepracowaćMiesiąc / 2) Then

            ' Unticking leaves Enabled as it was. Only the ticking branch below sets Enabled.
            chbMiesiąc7.Checked = False

        Else

            chbMiesiąc7.Checked = True
            chbMiesiąc7.Enabled = True

        End If


        ' All seven boxes are parsed again here so the sum reflects the text as it stands now,
        ' after any nested TextChanged run caused by clearing a rejected entry.
        Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba7.Text, intOd)
        Integer.TryParse(txtMacierzyński7.Text, intDo)
        Integer.TryParse(txtOpieka7.Text, intOpieka)
        Integer.TryParse(txtBezpłatny7.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)

        ' intOd holds the sick count and intDo the maternity count. A balanced month is always
        ' shown in black and clears the shared label, whether or not it is ticked. The label's
        ' TextChanged handler puts the warning back while another month is still red.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        ' An unbalanced month that is unticked falls through both tests. Its boxes keep whatever
        ' colour they had, and the label is left unchanged.
        If chbMiesiąc7.Checked = True Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Red
            txtMacierzyński7.ForeColor = Color.Red
            txtChoroba7.ForeColor = Color.Red
            txtOpieka7.ForeColor = Color.Red
            txtBezpłatny7.ForeColor = Color.Red
            txtNieusprawiedliwiona7.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If

    End Sub
    ''' <summary>
    ''' Writing "0" into an emptied box raises TextChanged, so month 7 is summed again with an
    ''' explicit zero instead of a blank field.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona7_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona7.Leave

        If txtNieusprawiedliwiona7.Text = "" Then txtNieusprawiedliwiona7.Text = "0"

    End Sub
    ''' <summary>
    ''' Follows the same validate-and-recolour steps as the unjustified box but leaves chbMiesiąc7
    ''' unchanged, because the half-month test reads only worked and unjustified days.
    ''' </summary>
    Private Sub txtMacierzyński7_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński7.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtMacierzyński7.Text = "" Then
        Else

            If Not JestLiczbąDni(txtMacierzyński7.Text) Then

                ' Clearing the rejected text re-enters this handler with an empty box. That run
                ' counts the box as 0 and recolours the month before this run continues.
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                txtMacierzyński7.Text = ""

            End If

        End If


        ' A box that is still empty or holds rejected text parses to 0, so a half-typed month is
        ' compared with whatever values are present so far.
        Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba7.Text, intOd)
        Integer.TryParse(txtMacierzyński7.Text, intDo)
        Integer.TryParse(txtOpieka7.Text, intOpieka)
        Integer.TryParse(txtBezpłatny7.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)

        ' Example: 15 worked, 3 sick, 0 maternity, 1 care, 1 unpaid and 0 unjustified add up to
        ' 20. Against 20 required days all six boxes go black. Against 21 they go red, provided
        ' the month is ticked.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        ' With an unbalanced sum and an unticked month, nothing is recoloured here.
        If chbMiesiąc7.Checked = True Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Red
            txtMacierzyński7.ForeColor = Color.Red
            txtChoroba7.ForeColor = Color.Red
            txtOpieka7.ForeColor = Color.Red
            txtBezpłatny7.ForeColor = Color.Red
            txtNieusprawiedliwiona7.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If

    End Sub
    ''' <summary>
    ''' Restores an explicit "0" so the sum is rechecked and the box is never left blank after
    ''' editing.
    ''' </summary>
    Private Sub txtMacierzyński7_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński7.Leave

        If txtMacierzyński7.Text = "" Then txtMacierzyński7.Text = "0"

    End Sub
    ''' <summary>
    ''' Month 7 care days follow the same path as maternity days: validate, re-sum, recolour. The
    ''' checkbox keeps its current state.
    ''' </summary>
    Private Sub txtOpieka7_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka7.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtOpieka7.Text = "" Then
        Else

            If Not JestLiczbąDni(txtOpieka7.Text) Then

                ' The box is emptied rather than set to "0", so the user can retype at once. The
                ' Leave handler supplies the zero later if the box stays empty.
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                txtOpieka7.Text = ""

            End If

        End If

        Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba7.Text, intOd)
        Integer.TryParse(txtMacierzyński7.Text, intDo)
        Integer.TryParse(txtOpieka7.Text, intOpieka)
        Integer.TryParse(txtBezpłatny7.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)

        ' Care days count fully toward the required total, even though they play no part in the
        ' half-month tick test.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        If chbMiesiąc7.Checked = True Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Red
            txtMacierzyński7.ForeColor = Color.Red
            txtChoroba7.ForeColor = Color.Red
            txtOpieka7.ForeColor = Color.Red
            txtBezpłatny7.ForeColor = Color.Red
            txtNieusprawiedliwiona7.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If
    End Sub
    ''' <summary>
    ''' Writing "0" into an emptied box raises TextChanged, so the month 7 colours are recomputed
    ''' with the care days as zero.
    ''' </summary>
    Private Sub txtOpieka7_Leave(sender As Object, e As EventArgs) Handles txtOpieka7.Leave

        If txtOpieka7.Text = "" Then txtOpieka7.Text = "0"

    End Sub
    ''' <summary>
    ''' Month 7 unpaid days use the same validate, re-sum and recolour steps. This handler never
    ''' changes chbMiesiąc7.
    ''' </summary>
    Private Sub txtBezpłatny7_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny7.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtBezpłatny7.Text = "" Then
        Else

            If Not JestLiczbąDni(txtBezpłatny7.Text) Then

                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                ' Emptying the box re-enters this handler, which then treats unpaid days as 0 in
                ' the sum.
                txtBezpłatny7.Text = ""

            End If

        End If
        Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba7.Text, intOd)
        Integer.TryParse(txtMacierzyński7.Text, intDo)
        Integer.TryParse(txtOpieka7.Text, intOpieka)
        Integer.TryParse(txtBezpłatny7.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)

        ' Example: 18 worked plus 2 unpaid with every other box at 0 equals 20 required, so the
        ' month turns black and the shared label is cleared.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        If chbMiesiąc7.Checked = True Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Red
            txtMacierzyński7.ForeColor = Color.Red
            txtChoroba7.ForeColor = Color.Red
            txtOpieka7.ForeColor = Color.Red
            txtBezpłatny7.ForeColor = Color.Red
            txtNieusprawiedliwiona7.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If
    End Sub
    ''' <summary>
    ''' Writing "0" into an emptied box raises TextChanged and reruns the month 7 sum.
    ''' </summary>
    Private Sub txtBezpłatny7_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny7.Leave

        If txtBezpłatny7.Text = "" Then txtBezpłatny7.Text = "0"

    End Sub
    ''' <summary>
    ''' Reacts to a new required-day count for month 7. It resets the sick box, derives the tick
    ''' from half of the new count, then recolours. The required box itself is not validated, so
    ''' non-numeric text reads as 0 in every test below.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc7.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        ' Both branches write "0", so whenever the worked box has text, any change to the required
        ' days resets month 7 sick days to zero.
        If txtPrzepracowałMiesiąc7.Text = "" Then
        Else

            Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)


            If intPrzepracowałMiesiac <= intMiałPrzepracowaćMiesiąc Then

                ' If the sick box held a different value, this assignment raises its TextChanged
                ' before this handler goes on.
                txtChoroba7.Text = CStr(0)

            Else

                txtChoroba7.Text = "0"

            End If
        End If

        If txtPrzepracowałMiesiąc7.Text = "" Then intPrzepracowałMiesiac = 0 Else Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)
        If txtNieusprawiedliwiona7.Text = "" Then intNieusprawiedliwiona = 0 Else Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)

        ' Example: the required count changes to 22 with 10 worked and 0 unjustified. Since 10 <
        ' 11, the month becomes unticked, and an unbalanced sum then stays uncoloured.
        If intPrzepracowałMiesiac + intNieusprawiedliwiona < (intMiałPrzepracowaćMiesiąc / 2) Then

            chbMiesiąc7.Checked = False

        Else

            chbMiesiąc7.Checked = True
            chbMiesiąc7.Enabled = True

        End If

        Integer.TryParse(txtPrzepracowałMiesiąc7.Text, intPrzepracowałMiesiac)
        ' The sick count is read after the reset above, so it is 0 here whenever the worked box
        ' was not empty.
        Integer.TryParse(txtChoroba7.Text, intOd)
        Integer.TryParse(txtMacierzyński7.Text, intDo)
        Integer.TryParse(txtOpieka7.Text, intOpieka)
        Integer.TryParse(txtBezpłatny7.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona7.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intMiałPrzepracowaćMiesiąc)


        ' A new required count usually breaks a sum that used to balance. The month then turns red
        ' only if the tick test above left it ticked.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        If chbMiesiąc7.Checked = True Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Red
            txtMacierzyński7.ForeColor = Color.Red
            txtChoroba7.ForeColor = Color.Red
            txtOpieka7.ForeColor = Color.Red
            txtBezpłatny7.ForeColor = Color.Red
            txtNieusprawiedliwiona7.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If

    End Sub
    ''' <summary>
    ''' Handles a new month 8 worked count. A valid entry resets all five month 8 absence boxes to
    ''' 0, then the month 8 tick is derived, then the boxes are recoloured. Unlike the other
    ''' handlers, this one also paints the boxes black when the month is unticked.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc8.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtPrzepracowałMiesiąc8.Text = "" Then
        Else

            If Not JestLiczbąDni(txtPrzepracowałMiesiąc8.Text) Then

                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                txtPrzepracowałMiesiąc8.Text = ""

            Else

                Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
                Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)

                ' Both branches write the same zeros, so any valid worked count wipes all month 8
                ' absences, whether it is below the required days or not.
                If intPrzepracowałMiesiac < intMiałPrzepracowaćMiesiąc Then

                    ' Each assignment that changes a box raises that box's TextChanged. Those
                    ' handlers recolour month 8 from a partly reset set of boxes. The checks below
                    ' run after all five assignments and set the final state.
                    txtChoroba8.Text = CStr(0)
                    txtMacierzyński8.Text = "0"
                    txtBezpłatny8.Text = "0"
                    txtOpieka8.Text = "0"
                    txtNieusprawiedliwiona8.Text = "0"

                Else

                    txtChoroba8.Text = "0"
                    txtMacierzyński8.Text = "0"
                    txtBezpłatny8.Text = "0"
                    txtOpieka8.Text = "0"
                    txtNieusprawiedliwiona8.Text = "0"

                End If

            End If
        End If

        ' The tick is derived after the absences are reset, so intNieusprawiedliwiona is 0 here
        ' whenever the worked entry was valid.
        If txtPrzepracowałMiesiąc8.Text = "" Then intPrzepracowałMiesiac = 0 Else Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)
        If txtNieusprawiedliwiona8.Text = "" Then intNieusprawiedliwiona = 0 Else Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)

        ' Example: with 20 required days, 9 worked gives 9 < 10 and unticks the month, while 10
        ' worked ticks it.
        If intPrzepracowałMiesiac + intNieusprawiedliwiona < (intMiałPrzepracowaćMiesiąc / 2) Then

            chbMiesiąc8.Checked = False

        Else

            chbMiesiąc8.Checked = True
            chbMiesiąc8.Enabled = True

        End If

        ' The boxes are re-read after the reset, so after a valid entry the sum is simply the
        ' worked count compared with the required count.
        Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba8.Text, intOd)
        Integer.TryParse(txtMacierzyński8.Text, intDo)
        Integer.TryParse(txtOpieka8.Text, intOpieka)
        Integer.TryParse(txtBezpłatny8.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)

        ' Because of the OrElse, an unticked month 8 is painted black and clears the label even
        ' when its sum is off. For example, 9 worked against 20 required after the reset goes
        ' black. A ticked month needs the exact sum.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc OrElse chbMiesiąc8.Checked = False Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        ' This point is reached only when the month is ticked, since an unticked month already
        ' exited above. So this test always holds here.
        If chbMiesiąc8.Checked = True Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Red
            txtMacierzyński8.ForeColor = Color.Red
            txtChoroba8.ForeColor = Color.Red
            txtOpieka8.ForeColor = Color.Red
            txtBezpłatny8.ForeColor = Color.Red
            txtNieusprawiedliwiona8.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If

    End Sub
    ''' <summary>
    ''' Writing "0" into an emptied box raises TextChanged. Treated as a valid entry, it resets all
    ''' month 8 absences again and re-derives the tick.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc8_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc8.Leave

        If txtPrzepracowałMiesiąc8.Text = "" Then txtPrzepracowałMiesiąc8.Text = "0"

    End Sub
    ''' <summary>
    ''' Validates month 8 sick days and recolours month 8. It never changes chbMiesiąc8.
    ''' </summary>
    Private Sub txtChoroba8_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba8.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtChoroba8.Text = "" Then
        Else

            If Not JestLiczbąDni(txtChoroba8.Text) Then

                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                ' Clearing the rejected value re-enters this handler, which sums the month with
                ' sick days as 0.
                txtChoroba8.Text = ""

            Else

            End If
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba8.Text, intOd)
        Integer.TryParse(txtMacierzyński8.Text, intDo)
        Integer.TryParse(txtOpieka8.Text, intOpieka)
        Integer.TryParse(txtBezpłatny8.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)

        ' intOd holds the sick count here as well. Example: 17 worked plus 3 sick equals 20
        ' required, so month 8 goes black.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        ' An unticked, unbalanced month keeps its previous colours here. The worked-days handler
        ' instead turns such a month black.
        If chbMiesiąc8.Checked = True Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Red
            txtMacierzyński8.ForeColor = Color.Red
            txtChoroba8.ForeColor = Color.Red
            txtOpieka8.ForeColor = Color.Red
            txtBezpłatny8.ForeColor = Color.Red
            txtNieusprawiedliwiona8.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If
    End Sub
    ''' <summary>
    ''' Restores an explicit "0" so the month 8 sum is rechecked with no blank field.
    ''' </summary>
    Private Sub txtChoroba8_Leave(sender As Object, e As EventArgs) Handles txtChoroba8.Leave

        If txtChoroba8.Text = "" Then txtChoroba8.Text = "0"

    End Sub

    ''' <summary>
    ''' Same order as the month 7 unjustified handler: validate, derive the month 8 tick from worked
    ''' plus unjustified days, then recolour.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona8_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona8.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtNieusprawiedliwiona8.Text = "" Then
        Else

            If Not JestLiczbąDni(txtNieusprawiedliwiona8.Text) Then

                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                ' The emptied box re-enters this handler. That run derives the tick with
                ' unjustified days as 0, which can untick the month.
                txtNieusprawiedliwiona8.Text = ""


            End If
        End If

        If txtPrzepracowałMiesiąc8.Text = "" Then intPrzepracowałMiesiac = 0 Else Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)
        If txtNieusprawiedliwiona8.Text = "" Then intNieusprawiedliwiona = 0 Else Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)

        ' Example: with 19 required days the threshold is 9.5. 8 worked plus 2 unjustified gives
        ' 10, so the month is ticked; 8 worked plus 1 gives 9, so it is unticked.
        If intPrzepracowałMiesiac + intNieusprawiedliwiona < (intMiałPrzepracowaćMiesiąc / 2) Then

            chbMiesiąc8.Checked = False

        Else

            chbMiesiąc8.Checked = True
            chbMiesiąc8.Enabled = True

        End If

        Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba8.Text, intOd)
        Integer.TryParse(txtMacierzyński8.Text, intDo)
        Integer.TryParse(txtOpieka8.Text, intOpieka)
        Integer.TryParse(txtBezpłatny8.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)

        ' Unlike the worked-days handler, an unbalanced month that the step above left unticked
        ' keeps its old colours here.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        ' Ticking by the step above is what lets an unbalanced month turn red here, so raising
        ' unjustified days can both tick the month and show the warning in one edit.
        If chbMiesiąc8.Checked = True Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Red
            txtMacierzyński8.ForeColor = Color.Red
            txtChoroba8.ForeColor = Color.Red
            txtOpieka8.ForeColor = Color.Red
            txtBezpłatny8.ForeColor = Color.Red
            txtNieusprawiedliwiona8.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If

    End Sub
    Private Sub txtNieusprawiedliwiona8_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona8.Leave

        If txtNieusprawiedliwiona8.Text = "" Then txtNieusprawiedliwiona8.Text = "0"

    End Sub
    ''' <summary>
    ''' Validates month 8 maternity days and recolours month 8, leaving chbMiesiąc8 as it is.
    ''' </summary>
    Private Sub txtMacierzyński8_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński8.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtMacierzyński8.Text = "" Then
        Else

            If Not JestLiczbąDni(txtMacierzyński8.Text) Then

                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                ' Emptying the box re-enters this handler, which then sums the month with
                ' maternity days as 0.
                txtMacierzyński8.Text = ""

            End If

        End If


        Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba8.Text, intOd)
        Integer.TryParse(txtMacierzyński8.Text, intDo)
        Integer.TryParse(txtOpieka8.Text, intOpieka)
        Integer.TryParse(txtBezpłatny8.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)

        ' intDo holds the maternity count. All six counts must add up exactly to the required
        ' days; a surplus turns the month red just as a shortfall does.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        If chbMiesiąc8.Checked = True Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Red
            txtMacierzyński8.ForeColor = Color.Red
            txtChoroba8.ForeColor = Color.Red
            txtOpieka8.ForeColor = Color.Red
            txtBezpłatny8.ForeColor = Color.Red
            txtNieusprawiedliwiona8.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If
    End Sub
    ''' <summary>
    ''' Writing "0" into an emptied box raises TextChanged and reruns the month 8 sum.
    ''' </summary>
    Private Sub txtMacierzyński8_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński8.Leave

        If txtMacierzyński8.Text = "" Then txtMacierzyński8.Text = "0"

    End Sub
    ''' <summary>
    ''' Validates month 8 care days and recolours month 8. Care days play no part in the tick test,
    ''' so the checkbox is left unchanged.
    ''' </summary>
    Private Sub txtOpieka8_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka8.TextChanged

        Dim intOd, intDo, intMiałPrzepracowaćMiesiąc, intPrzepracowałMiesiac, intNieusprawiedliwiona, intOpieka, intBezpłatny As Integer
        Dim kolorCzcionki As Color

        If txtOpieka8.Text = "" Then
        Else

            If Not JestLiczbąDni(txtOpieka8.Text) Then

                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
                ' Clearing the rejected value re-enters this handler, which sums the month with
                ' care days as 0.
                txtOpieka8.Text = ""

            End If

        End If

        Integer.TryParse(txtPrzepracowałMiesiąc8.Text, intPrzepracowałMiesiac)
        Integer.TryParse(txtChoroba8.Text, intOd)
        Integer.TryParse(txtMacierzyński8.Text, intDo)
        Integer.TryParse(txtOpieka8.Text, intOpieka)
        Integer.TryParse(txtBezpłatny8.Text, intBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona8.Text, intNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intMiałPrzepracowaćMiesiąc)

        ' Example: 16 worked, 2 sick and 2 care days against 20 required balance, so all six month
        ' 8 boxes go black and the label is cleared.
        If intPrzepracowałMiesiac + intOd + intDo + intOpieka + intBezpłatny + intNieusprawiedliwiona = intMiałPrzepracowaćMiesiąc Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
            Exit Sub
        End If

        ' The warning text goes into lblKomunikatIlośćDni, the same label that month 7 uses, so
        ' the last handler to run decides what the label shows.
        If chbMiesiąc8.Checked = True Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Red
            txtMacierzyński8.ForeColor = Color.Red
            txtChoroba8.ForeColor = Color.Red
            txtOpieka8.ForeColor = Color.Red
            txtBezpłatny8.ForeColor = Color.Red
            txtNieusprawiedliwiona8.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        Else
        End If
    End Sub
End Class
