' Keeps twelve monthly amount boxes and their total in step on this form. Clicking a box empties
' it. Leaving a box writes the value back with two decimals. For months 6 to 12, each change is
' checked with IsNumeric and then recounted. SumaZmienneFaktycznyZasiłek reads all twelve boxes
' into class-level Double fields, counts an empty box as zero, and shows the total in
' lblSumaFaktycznyZasiłek. btnPrzepiszFaktyczne copies the twelve wage boxes into these boxes
' after a yes/no prompt, and each copy goes through the same TextChanged path. A separate handler
' re-reads the twelve wage labels whenever any of them changes and keeps the wage total field and
' label up to date.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to the month 6 box: each keystroke, the clearing done by the Click
    ''' handler, the Leave rewrite and the copy done by btnPrzepiszFaktyczne. Non-numeric text gets
    ''' a message and is replaced with "0,00". After either branch, the month 6 wage box gets "0,00"
    ''' if it is empty, and then the total is recomputed.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc6.TextChanged
        ' The empty branch does nothing, so the empty state left by the Click handler passes
        ' without a message. SumaZmienneFaktycznyZasiłek reads that empty box as zero.
        If txtZmienneFaktycznyZasiłekMiesiąc6.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc6.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Assigning Text inside this handler raises TextChanged again. The handler therefore
            ' runs a second time on "0,00", and the sum is computed on that pass as well as on
            ' this one.
            txtZmienneFaktycznyZasiłekMiesiąc6.Text = "0,00"
        End If
        ' Fills the month 6 wage box with "0,00" when that box is empty, whichever branch ran
        ' above.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "0,00"
        ' Recomputes the twelve-month total after every change, so lblSumaFaktycznyZasiłek follows
        ' each keystroke rather than waiting for Leave.
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Same flow as the month 6 handler, for month 7. Empty text passes. Non-numeric text is reset
    ''' to "0,00", which re-raises this handler. The month 7 wage box gets "0,00" when empty, and
    ''' the total is refreshed.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc7.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc7.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc7.Text = "0,00"
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "0,00"
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Month 8 version of the same check. Resetting the text re-enters this handler once with
    ''' "0,00" before the total is recomputed.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc8.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc8.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc8.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc8.Text = "0,00"
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "0,00"
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Month 9 version. Empty text is accepted so the box can be cleared and retyped, and the sum
    ''' reads it as zero.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc9.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc9.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc9.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc9.Text = "0,00"
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "0,00"
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Month 10 version. The message is shown on each keystroke that leaves the text non-numeric,
    ''' and the reset then discards what was typed.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc10.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc10.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc10.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc10.Text = "0,00"
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "0,00"
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Month 11 version. Note that the wage box it fills with "0,00" is the month 11 one, not the
    ''' box being edited.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc11_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc11.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc11.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc11.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc11.Text = "0,00"
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "0,00"
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Month 12 version, the last of the validated boxes. Like the others, it ends by recounting
    ''' all twelve months.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc12_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc12.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc12.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc12.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc12.Text = "0,00"
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "" Then txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "0,00"
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Any click empties the box, including a click made only to move the caret. The emptied text
    ''' raises TextChanged, SumaZmienneFaktycznyZasiłek counts the empty box as zero, and the Leave
    ''' handler writes "0,00" back if nothing is typed.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc1.Click
        txtZmienneFaktycznyZasiłekMiesiąc1.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    ''' <summary>
    ''' The Handles clause also ties TextBox4's Click to this method. Clicking TextBox4 therefore
    ''' empties the month 2 box, not TextBox4.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc2.Click, TextBox4.Click
        txtZmienneFaktycznyZasiłekMiesiąc2.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc3.Click
        txtZmienneFaktycznyZasiłekMiesiąc3.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc4.Click
        txtZmienneFaktycznyZasiłekMiesiąc4.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc5.Click
        txtZmienneFaktycznyZasiłekMiesiąc5.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    ''' <summary>
    ''' For month 6, emptying the box runs its TextChanged handler through the empty branch, so the
    ''' total drops this month's amount until a new value is typed.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc6.Click
        txtZmienneFaktycznyZasiłekMiesiąc6.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc7.Click
        txtZmienneFaktycznyZasiłekMiesiąc7.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc8.Click
        txtZmienneFaktycznyZasiłekMiesiąc8.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc9.Click
        txtZmienneFaktycznyZasiłekMiesiąc9.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc10.Click
        txtZmienneFaktycznyZasiłekMiesiąc10.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc11.Click
        txtZmienneFaktycznyZasiłekMiesiąc11.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc12.Click
        txtZmienneFaktycznyZasiłekMiesiąc12.Text = "" 'Usuwa zawartość pola, aby nie trzeba było tego robić rucznie
    End Sub
    ''' <summary>
    ''' On leaving the box, empty text becomes "0,00", the text is converted to Double, and the
    ''' result is written back through Format. With a comma decimal separator, typing "1234,5" gives
    ''' 1234.5, and the box shows "1234,50". The dot in "0.00" is the culture's decimal separator
    ''' placeholder, not a literal dot.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc1_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc1.Leave
        ' An empty string cannot be converted to Double, so it is replaced first. The comma form
        ' matches the default used for these boxes elsewhere in the form.
        If txtZmienneFaktycznyZasiłekMiesiąc1.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc1.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        ' Writing the formatted text raises TextChanged, so handlers attached to that event, such
        ' as the recount for months 6 to 12, see the reformatted value.
        txtZmienneFaktycznyZasiłekMiesiąc1.Text = Format(wartosc, "0.00")
    End Sub

    ''' <summary>
    ''' TextBox4's Leave also runs this method, so leaving TextBox4 reformats the month 2 box.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc2.Leave, TextBox4.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc2.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc2.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc2.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc2.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc3_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc3.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc3.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc3.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc3.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc3.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc4_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc4.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc4.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc4.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc4.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc4.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc5_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc5.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc5.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc5.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc5.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc5.Text = Format(wartosc, "0.00")
    End Sub

    ''' <summary>
    ''' Month 6 version. The rewrite re-runs the month 6 TextChanged handler, which checks the
    ''' formatted text and recounts the total once more.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc6_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc6.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc6.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc6.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc6.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc6.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc7_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc7.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc7.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc7.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc7.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc7.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc8.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc8.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc8.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc8.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc8.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc9_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc9.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc9.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc9.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc9.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc9.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc10_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc10.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc10.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc10.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc10.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc10.Text = Format(wartosc, "0.00")
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc11_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc11.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc11.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc11.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc11.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc11.Text = Format(wartosc, "0.00")
    End Sub

    ''' <summary>
    ''' The empty-to-"0,00" step and two-decimal rewrite for month 12. The rewrite re-raises the
    ''' month 12 TextChanged handler, which recomputes the total.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc12_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc12.Leave
        If txtZmienneFaktycznyZasiłekMiesiąc12.Text = "" Then txtZmienneFaktycznyZasiłekMiesiąc12.Text = "0,00"
        Dim wartosc As Double = txtZmienneFaktycznyZasiłekMiesiąc12.Text 'Formatuje wartość podaną przez użytkownika do dwóch miejsc dziesiętnych
        txtZmienneFaktycznyZasiłekMiesiąc12.Text = Format(wartosc, "0.00")
    End Sub

    ''' <summary>
    ''' Rebuilds the twelve class-level Double fields from the text boxes and writes their sum to
    ''' lblSumaFaktycznyZasiłek with two decimals. Every call re-reads all twelve boxes, so the
    ''' total does not depend on which box changed or in what order. The Function sets no return
    ''' value and is called for its effect on the fields and label.
    ''' </summary>
    Public Function SumaZmienneFaktycznyZasiłek()
        If txtZmienneFaktycznyZasiłekMiesiąc1.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc1 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc1 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc1.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc2.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc2 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc2 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc2.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc3.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc3 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc3 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc3.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc4.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc4 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc4 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc4.Text)
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc5.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc5 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc5 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc5.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc6.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc6 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc6 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc6.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc7.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc7 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc7 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc7.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc8.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc8 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc8 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc8.Text)
        End If

        If txtZmienneFaktycznyZasiłekMiesiąc9.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc9 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc9 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc9.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc10.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc10 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc10 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc10.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc11.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc11 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc11 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc11.Text)
        End If
        If txtZmienneFaktycznyZasiłekMiesiąc12.Text = "" Then
            dblZmienneFaktycznyZasiłekMiesiąc12 = 0
        Else
            dblZmienneFaktycznyZasiłekMiesiąc12 = Convert.ToDouble(txtZmienneFaktycznyZasiłekMiesiąc12.Text)
        End If


        ' For example, if months 1 and 2 hold "1000,00" and "250,50" and the rest are empty, the
        ' sum is 1250.5, shown as "1250,50" with a comma decimal separator. Format's "0.00" rounds
        ' to two places and adds no thousands separator.
        lblSumaFaktycznyZasiłek.Text = Format((dblZmienneFaktycznyZasiłekMiesiąc1 + dblZmienneFaktycznyZasiłekMiesiąc2 +
                                            dblZmienneFaktycznyZasiłekMiesiąc3 + dblZmienneFaktycznyZasiłekMiesiąc4 +
                                            dblZmienneFaktycznyZasiłekMiesiąc5 + dblZmienneFaktycznyZasiłekMiesiąc6 +
                                            dblZmienneFaktycznyZasiłekMiesiąc7 + dblZmienneFaktycznyZasiłekMiesiąc8 +
                                            dblZmienneFaktycznyZasiłekMiesiąc9 + dblZmienneFaktycznyZasiłekMiesiąc10 +
                                            dblZmienneFaktycznyZasiłekMiesiąc11 + dblZmienneFaktycznyZasiłekMiesiąc12), "0.00")
    End Function

    ''' <summary>
    ''' Asks a Yes/No question and, on Yes, copies each month's wage box text into the matching box
    ''' of this group. Choosing No leaves all twelve boxes as they were.
    ''' </summary>
    Private Sub btnPrzepiszFaktyczne_Click(sender As Object, e As EventArgs) Handles btnPrzepiszFaktyczne.Click
        Dim styl As MsgBoxStyle
        Dim odpowiedz As MsgBoxResult
        styl = MsgBoxStyle.YesNo
        odpowiedz = MsgBox("Czy chcesz przekopiować wartości wynagrodzeń wliczane do podstawy wynagrodzenia chorobowego jako wliczane również do zasiłku chorobowego?", styl, "Kopiowanie wynagrodzeń")
        If odpowiedz = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The text is copied as is, without reformatting. Each assignment raises the target's
        ' TextChanged, so for months 6 to 12 the value is checked and the total recomputed once
        ' per copied month. The Leave reformatting does not run because focus does not move.
        txtZmienneFaktycznyZasiłekMiesiąc1.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
        txtZmienneFaktycznyZasiłekMiesiąc2.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text
        txtZmienneFaktycznyZasiłekMiesiąc3.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text
        txtZmienneFaktycznyZasiłekMiesiąc4.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text
        txtZmienneFaktycznyZasiłekMiesiąc5.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text
        txtZmienneFaktycznyZasiłekMiesiąc6.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text
        txtZmienneFaktycznyZasiłekMiesiąc7.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text
        txtZmienneFaktycznyZasiłekMiesiąc8.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text
        txtZmienneFaktycznyZasiłekMiesiąc9.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text
        txtZmienneFaktycznyZasiłekMiesiąc10.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text
        txtZmienneFaktycznyZasiłekMiesiąc11.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text
        txtZmienneFaktycznyZasiłekMiesiąc12.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text

    End Sub


    ''' <summary>
    ''' Handles TextChanged for all twelve wage labels. Whichever label changed, all twelve are read
    ''' again, so the total matches the current text of every month.
    ''' </summary>
    Private Sub lblZmienneWynagrodzenieMiesiącX_TextChanged(sender As Object, e As EventArgs) Handles lblZmienneWynagrodzenieMiesiąc12.TextChanged, lblZmienneWynagrodzenieMiesiąc11.TextChanged, lblZmienneWynagrodzenieMiesiąc10.TextChanged, lblZmienneWynagrodzenieMiesiąc9.TextChanged, lblZmienneWynagrodzenieMiesiąc8.TextChanged, lblZmienneWynagrodzenieMiesiąc7.TextChanged, lblZmienneWynagrodzenieMiesiąc6.TextChanged, lblZmienneWynagrodzenieMiesiąc5.TextChanged, lblZmienneWynagrodzenieMiesiąc4.TextChanged, lblZmienneWynagrodzenieMiesiąc3.TextChanged, lblZmienneWynagrodzenieMiesiąc2.TextChanged, lblZmienneWynagrodzenieMiesiąc1.TextChanged
        ' Double.TryParse uses the current culture and sets the field to 0 when the text is empty
        ' or not a number, so a label showing "" or "abc" adds nothing. Its Boolean result is not
        ' checked.
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc1.Text, dblZmiennePodstawaWynagrodzenieMiesiąc1)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc2.Text, dblZmiennePodstawaWynagrodzenieMiesiąc2)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc3.Text, dblZmiennePodstawaWynagrodzenieMiesiąc3)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc4.Text, dblZmiennePodstawaWynagrodzenieMiesiąc4)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc5.Text, dblZmiennePodstawaWynagrodzenieMiesiąc5)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc6.Text, dblZmiennePodstawaWynagrodzenieMiesiąc6)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc7.Text, dblZmiennePodstawaWynagrodzenieMiesiąc7)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc8.Text, dblZmiennePodstawaWynagrodzenieMiesiąc8)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc9.Text, dblZmiennePodstawaWynagrodzenieMiesiąc9)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc10.Text, dblZmiennePodstawaWynagrodzenieMiesiąc10)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc11.Text, dblZmiennePodstawaWynagrodzenieMiesiąc11)
        Double.TryParse(lblZmienneWynagrodzenieMiesiąc12.Text, dblZmiennePodstawaWynagrodzenieMiesiąc12)

        ' For example, labels "3000,00" and "1500,25" plus ten empty ones give 4500.25 with a
        ' comma decimal separator. The sum is kept in the class-level field
        ' dblZmiennePodstawaWynagrodzeń.
        dblZmiennePodstawaWynagrodzeń = dblZmiennePodstawaWynagrodzenieMiesiąc1 + dblZmiennePodstawaWynagrodzenieMiesiąc2 + dblZmiennePodstawaWynagrodzenieMiesiąc3 + dblZmiennePodstawaWynagrodzenieMiesiąc4 + dblZmiennePodstawaWynagrodzenieMiesiąc5 + dblZmiennePodstawaWynagrodzenieMiesiąc6 + dblZmiennePodstawaWynagrodzenieMiesiąc7 + dblZmiennePodstawaWynagrodzenieMiesiąc8 + dblZmiennePodstawaWynagrodzenieMiesiąc9 + dblZmiennePodstawaWynagrodzenieMiesiąc10 + dblZmiennePodstawaWynagrodzenieMiesiąc11 + dblZmiennePodstawaWynagrodzenieMiesiąc12
        ' The total is shown in lblSumaZmienneWynagrodzenie with two decimals, using the culture's
        ' decimal separator, for example "4500,25".
        lblSumaZmienneWynagrodzenie.Text = Format(Convert.ToDouble((dblZmiennePodstawaWynagrodzeń)), "0.00")
    End Sub

End Class
