' Keeps the month 8 and month 9 day counts consistent while the user types: worked days plus sick,
' maternity, care, unpaid and unexcused days should equal the month's required days. Each
' TextChanged handler rejects entries that JestLiczbąDni refuses, rereads its month's boxes with
' Int32.TryParse, and paints that month's six boxes black on a match, or red with a message in the
' shared lblKomunikatIlośćDni when they differ and the month's checkbox is ticked. Handlers for
' worked, unexcused and required days first set the checkbox from a half-month test. Leave
' handlers turn blank boxes into "0", and assigning another box's text runs that box's handler, so
' checks cascade.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blank text is tolerated while typing but becomes "0" once focus leaves, so the care box for
    ''' month 8 never stays empty.
    ''' </summary>
    Private Sub txtOpieka8_Leave(sender As Object, e As EventArgs) Handles txtOpieka8.Leave

        If txtOpieka8.Text = "" Then
            txtOpieka8.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Validates the unpaid-day count for month 8 and recolours the month; unpaid days are not part
    ''' of the half-month test, so chbMiesiąc8 is left as it is.
    ''' </summary>
    Private Sub txtBezpłatny8_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny8.TextChanged

        ' All counts start at 0 on every call and nothing is kept between events, so each check
        ' works only from what the boxes show right now.
        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        ' Empty text is allowed while typing and counts as 0 below. Text that is not a whole number
        ' of 0 or more is reported and cleared. Clearing raises TextChanged again, and the empty
        ' branch skips the message.
        If txtBezpłatny8.Text = "" Then
        ElseIf Not JestLiczbąDni(txtBezpłatny8.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny8.Text = ""
        End If

        ' Int32.TryParse leaves 0 when parsing fails, so empty text adds nothing to the sum.
        Int32.TryParse(txtPrzepracowałMiesiąc8.Text, przepracowane)
        Int32.TryParse(txtChoroba8.Text, owolnienie)
        Int32.TryParse(txtMacierzyński8.Text, macierzyński)
        Int32.TryParse(txtOpieka8.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny8.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona8.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, przepracowaćmiesiąc)

        ' Example: worked 18, sick 2, all other absences 0, required 20 gives 20 = 20, so the six
        ' boxes turn black and the message is cleared.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black

            ' Both months write to this one label, so a match here also removes a message that a
            ' month 9 mismatch put there.
            lblKomunikatIlośćDni.Text = ""
        Else
            ' When the sum differs and chbMiesiąc8 is unticked, neither colours nor label change,
            ' so whatever the previous check showed stays on screen.
            If chbMiesiąc8.Checked = True Then
                txtPrzepracowałMiesiąc8.ForeColor = Color.Red
                txtMacierzyński8.ForeColor = Color.Red
                txtChoroba8.ForeColor = Color.Red
                txtOpieka8.ForeColor = Color.Red
                txtBezpłatny8.ForeColor = Color.Red
                txtNieusprawiedliwiona8.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If


    End Sub

    ''' <summary>
    ''' Turning a blank box into "0" raises txtBezpłatny8_TextChanged; blank text already counted as
    ''' 0, so that rerun gives the same total and colours.
    ''' </summary>
    Private Sub txtBezpłatny8_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny8.Leave

        If txtBezpłatny8.Text = "" Then
            txtBezpłatny8.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Runs when the required-day count for month 8 changes: it may reset sick days, then retests
    ''' the half-month checkbox, then rechecks the sum against the new requirement.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc8.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        ' Sick days are reset only while a worked-day count is present; both branches write zero
        ' (the integer literal becomes the text "0"), and the assignment raises txtChoroba8's
        ' TextChanged event whenever the text actually changes.
        If txtPrzepracowałMiesiąc8.Text = "" Then
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc8.Text, przepracowane)

            Int32.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, przepracowaćmiesiąc)

            If przepracowane <= przepracowaćmiesiąc Then
                txtChoroba8.Text = 0

            Else
                txtChoroba8.Text = "0"

            End If
        End If

        ' Blank worked or unexcused text counts as 0 in the half-month test.
        If txtPrzepracowałMiesiąc8.Text = "" Then

            przepracowane = 0

        Else
            Int32.TryParse(txtPrzepracowałMiesiąc8.Text, przepracowane)

        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, przepracowaćmiesiąc)

        If txtNieusprawiedliwiona8.Text = "" Then

            nieusprawiedliwione = 0

        Else
            Int32.TryParse(txtNieusprawiedliwiona8.Text, nieusprawiedliwione)

        End If

        ' The right side is a Double because / divides in floating point, so an odd requirement is
        ' not rounded: required 21 gives 10.5, worked 10 with unexcused 0 is below it and unticks
        ' the box, while worked 11 ticks it.
        If przepracowane + nieusprawiedliwione < przepracowaćmiesiąc / 2 Then
            chbMiesiąc8.Checked = False

        Else
            ' Enabled is set only in this branch; unticking leaves the checkbox's Enabled state as
            ' it was.
            chbMiesiąc8.Checked = True
            chbMiesiąc8.Enabled = True
        End If


        ' The counts are read again because txtChoroba8 may have just been reset to 0 above.
        Int32.TryParse(txtPrzepracowałMiesiąc8.Text, przepracowane)
        Int32.TryParse(txtChoroba8.Text, owolnienie)
        Int32.TryParse(txtMacierzyński8.Text, macierzyński)
        Int32.TryParse(txtOpieka8.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny8.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona8.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, przepracowaćmiesiąc)

        ' The sum check comes after the checkbox update so the colouring follows the new tick
        ' state: required 20, worked 12, sick 3 gives a tick (12 is at least 10) and a sum of 15,
        ' so the boxes turn red.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc8.ForeColor = Color.Black
            txtMacierzyński8.ForeColor = Color.Black
            txtChoroba8.ForeColor = Color.Black
            txtOpieka8.ForeColor = Color.Black
            txtBezpłatny8.ForeColor = Color.Black
            txtNieusprawiedliwiona8.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc8.Checked = True Then
                txtPrzepracowałMiesiąc8.ForeColor = Color.Red
                txtMacierzyński8.ForeColor = Color.Red
                txtChoroba8.ForeColor = Color.Red
                txtOpieka8.ForeColor = Color.Red
                txtBezpłatny8.ForeColor = Color.Red
                txtNieusprawiedliwiona8.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If


    End Sub

    ''' <summary>
    ''' Main handler for month 9: a valid worked-day count clears all five absence boxes, then the
    ''' half-month test and the sum check run on the cleared values.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        If txtPrzepracowałMiesiąc9.Text = "" Then
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc9.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing re-enters this handler with blank text; that inner call sets the checkbox
            ' and colours, then this call continues with the same blank text and repeats both
            ' steps.
            txtPrzepracowałMiesiąc9.Text = ""
        Else
            ' Either branch writes "0" to every absence box (the integer 0 on the sick box becomes
            ' text), so a new worked count always starts from zero absences. Each assignment that
            ' changes a box's text runs that box's TextChanged handler at once, and the
            ' unexcused-day handler retests chbMiesiąc9 before this method reaches its own test.
            Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
            Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)
            If przepracowane < przepracowaćmiesiąc Then
                txtChoroba9.Text = 0
                txtMacierzyński9.Text = "0"
                txtBezpłatny9.Text = "0"
                txtOpieka9.Text = "0"
                txtNieusprawiedliwiona9.Text = "0"
            Else
                txtChoroba9.Text = "0"
                txtMacierzyński9.Text = "0"
                txtBezpłatny9.Text = "0"
                txtOpieka9.Text = "0"
                txtNieusprawiedliwiona9.Text = "0"
            End If


        End If

        ' Blank text counts as 0, so after a rejected entry the half-month test rests on unexcused
        ' days alone.
        If txtPrzepracowałMiesiąc9.Text = "" Then

            przepracowane = 0

        Else
            Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)

        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        If txtNieusprawiedliwiona9.Text = "" Then

            nieusprawiedliwione = 0

        Else
            Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)

        End If

        ' Example: required 22 gives 11.0; worked 11 with unexcused 0 is not below it, so the box
        ' is ticked and enabled.
        If przepracowane + nieusprawiedliwione < przepracowaćmiesiąc / 2 Then
            chbMiesiąc9.Checked = False

        Else
            chbMiesiąc9.Checked = True
            chbMiesiąc9.Enabled = True
        End If

        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        ' Only this handler treats an unticked checkbox as a pass: a mismatch with the box
        ' unticked still paints black and clears the label, so red marking left from earlier
        ' checks is removed once the worked count falls below half.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc OrElse chbMiesiąc9.Checked = False Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing "0" raises txtPrzepracowałMiesiąc9_TextChanged, whose valid-entry branch resets all
    ''' five absence boxes to "0", so leaving this box blank also wipes the month's absences.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc9_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc9.Leave

        If txtPrzepracowałMiesiąc9.Text = "" Then
            txtPrzepracowałMiesiąc9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Validates sick days for month 9 and only rechecks the sum; sick days play no part in the
    ''' half-month test, so chbMiesiąc9 is not touched.
    ''' </summary>
    Private Sub txtChoroba9_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        If txtChoroba9.Text = "" Then
        ElseIf Not JestLiczbąDni(txtChoroba9.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba9.Text = ""

        Else

        End If

        ' The worked-day box is read as it stands, so a blank worked count adds 0 and usually
        ' leaves the sum short of the requirement.
        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        ' Example: required 20, worked 15, sick 5 makes 20, so all six boxes turn black even if
        ' some were red from an earlier check.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            ' A mismatch with the checkbox unticked changes nothing, so red marking from an
            ' earlier check can remain until some later sum matches.
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing "0" raises txtChoroba9_TextChanged, which reruns the sum check with the same total
    ''' because blank text already counted as 0.
    ''' </summary>
    Private Sub txtChoroba9_Leave(sender As Object, e As EventArgs) Handles txtChoroba9.Leave

        If txtChoroba9.Text = "" Then
            txtChoroba9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Unexcused days count toward the half-month test together with worked days, so this handler
    ''' retests chbMiesiąc9 before the sum check, and it also runs inside the worked-day handler
    ''' when that handler zeroes this box.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona9_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        If txtNieusprawiedliwiona9.Text = "" Then
        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona9.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtNieusprawiedliwiona9.Text = ""
        End If

        If txtPrzepracowałMiesiąc9.Text = "" Then

            przepracowane = 0

        Else
            Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)

        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        If txtNieusprawiedliwiona9.Text = "" Then

            nieusprawiedliwione = 0

        Else
            Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)

        End If

        ' Example: required 20 gives 10.0; worked 8 with unexcused 2 makes 10, which is not below
        ' it, so the box is ticked, while unexcused 1 would untick it.
        If przepracowane + nieusprawiedliwione < przepracowaćmiesiąc / 2 Then
            chbMiesiąc9.Checked = False

        Else
            chbMiesiąc9.Checked = True
            chbMiesiąc9.Enabled = True
        End If


        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        ' The sum uses the tick state set just above, so the same edit can both tick the box and
        ' paint the month red.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing "0" raises txtNieusprawiedliwiona9_TextChanged, so the half-month test and sum check
    ''' both rerun with the same values.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona9_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona9.Leave

        If txtNieusprawiedliwiona9.Text = "" Then
            txtNieusprawiedliwiona9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Validates maternity days for month 9 and rechecks the sum; the checkbox keeps whatever state
    ''' the worked, unexcused or required handlers last set.
    ''' </summary>
    Private Sub txtMacierzyński9_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        If txtMacierzyński9.Text = "" Then
        ElseIf Not JestLiczbąDni(txtMacierzyński9.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMacierzyński9.Text = ""
        End If

        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        ' Example: required 21, worked 1, maternity 20 gives 21, so the month turns black; the
        ' checkbox itself stays as before.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing "0" raises txtMacierzyński9_TextChanged, which repeats the sum check with an
    ''' unchanged total.
    ''' </summary>
    Private Sub txtMacierzyński9_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński9.Leave

        If txtMacierzyński9.Text = "" Then
            txtMacierzyński9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Validates care days for month 9 and rechecks the sum only; care days do not enter the
    ''' half-month test.
    ''' </summary>
    Private Sub txtOpieka9_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        If txtOpieka9.Text = "" Then
        ElseIf Not JestLiczbąDni(txtOpieka9.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka9.Text = ""
        End If

        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            ' Red appears only while chbMiesiąc9 is ticked, which the half-month test in the
            ' worked, unexcused and required handlers decides.
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing "0" raises txtOpieka9_TextChanged, which reruns the sum check with the same total.
    ''' </summary>
    Private Sub txtOpieka9_Leave(sender As Object, e As EventArgs) Handles txtOpieka9.Leave

        If txtOpieka9.Text = "" Then
            txtOpieka9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Validates unpaid days for month 9 and rechecks the sum only; chbMiesiąc9 is not retested
    ''' here.
    ''' </summary>
    Private Sub txtBezpłatny9_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        If txtBezpłatny9.Text = "" Then
        ElseIf Not JestLiczbąDni(txtBezpłatny9.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny9.Text = ""
        End If

        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        ' Example: required 20, worked 10, unpaid 10 gives 20, so the month turns black and the
        ' shared label is cleared.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing "0" raises txtBezpłatny9_TextChanged, which reruns the sum check without changing
    ''' the total.
    ''' </summary>
    Private Sub txtBezpłatny9_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny9.Leave

        If txtBezpłatny9.Text = "" Then
            txtBezpłatny9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Changing the required days for month 9 resets only the sick-day box, and only while a worked
    ''' count is present; the other absence boxes keep their values while the half-month test and
    ''' sum check rerun.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc9.TextChanged

        Dim owolnienie, macierzyński, nieusprawiedliwione, bezpłatny, opiekalekarska, przepracowane, przepracowaćmiesiąc As Integer

        Dim czerwony As Color

        ' Both branches write zero to txtChoroba9, and the assignment runs txtChoroba9_TextChanged
        ' when the text actually changes, so a sum check happens against the new requirement
        ' before this handler's own.
        If txtPrzepracowałMiesiąc9.Text = "" Then
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)

            Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

            If przepracowane <= przepracowaćmiesiąc Then
                txtChoroba9.Text = 0

            Else
                txtChoroba9.Text = "0"

            End If
        End If

        If txtPrzepracowałMiesiąc9.Text = "" Then

            przepracowane = 0

        Else
            Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)

        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        If txtNieusprawiedliwiona9.Text = "" Then

            nieusprawiedliwione = 0

        Else
            Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)

        End If

        ' Example: raising required from 20 to 24 with worked 11 and unexcused 0 gives 11 < 12, so
        ' the box is unticked and the mismatch that follows is not painted red, though red already
        ' shown stays.
        If przepracowane + nieusprawiedliwione < przepracowaćmiesiąc / 2 Then
            chbMiesiąc9.Checked = False

        Else
            chbMiesiąc9.Checked = True
            chbMiesiąc9.Enabled = True
        End If


        Int32.TryParse(txtPrzepracowałMiesiąc9.Text, przepracowane)
        Int32.TryParse(txtChoroba9.Text, owolnienie)
        Int32.TryParse(txtMacierzyński9.Text, macierzyński)
        Int32.TryParse(txtOpieka9.Text, opiekalekarska)
        Int32.TryParse(txtBezpłatny9.Text, bezpłatny)
        Int32.TryParse(txtNieusprawiedliwiona9.Text, nieusprawiedliwione)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, przepracowaćmiesiąc)

        ' The counts are reread after the possible sick-day reset, so the sum reflects txtChoroba9
        ' as it now stands.
        If przepracowane + owolnienie + macierzyński + opiekalekarska + bezpłatny + nieusprawiedliwione = przepracowaćmiesiąc Then
            txtPrzepracowałMiesiąc9.ForeColor = Color.Black
            txtMacierzyński9.ForeColor = Color.Black
            txtChoroba9.ForeColor = Color.Black
            txtOpieka9.ForeColor = Color.Black
            txtBezpłatny9.ForeColor = Color.Black
            txtNieusprawiedliwiona9.ForeColor = Color.Black

            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc9.Checked = True Then
                txtPrzepracowałMiesiąc9.ForeColor = Color.Red
                txtMacierzyński9.ForeColor = Color.Red
                txtChoroba9.ForeColor = Color.Red
                txtOpieka9.ForeColor = Color.Red
                txtBezpłatny9.ForeColor = Color.Red
                txtNieusprawiedliwiona9.ForeColor = Color.Red

                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"

                Exit Sub
            End If

        End If

    End Sub
End Class
