Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on edits to either the actual-wage box or the plain wage box for month 7, but it always
    ''' validates the actual-wage box and recalculates the yearly total. Months 8 to 12 below follow
    ''' the same pattern.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc7_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc7.TextChanged, txtZmienneWynagrodzenieMiesiąc7.TextChanged
        ' Empty text is accepted here so the user can clear the box and type. The Leave handler
        ' writes 0,00 once focus moves away.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text) Then
            ' IsNumeric alone decides this branch, and it parses with the current culture, so
            ' 1500,75 passes under a comma-decimal culture while 15x0 lands here. The message box
            ' is modal, so the box keeps the rejected text until the message is closed and the
            ' next line runs.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Assigning the text raises TextChanged again. The new value is numeric, so the nested
            ' call only repeats the filling and summing, and the recursion stops after one level.
            txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "0,00"
        Else

        End If
        ' This check runs on every pass, including the empty case, so touching either month-7 wage
        ' box gives a blank month-7 benefit box its 0,00 default. A benefit box that already holds
        ' text is left alone.
        If txtZmienneFaktycznyZasiłekMiesiąc7.Text = "" Then
            ' Setting the benefit box also raises that box's own TextChanged event, so its handler
            ' runs before the sum below.
            txtZmienneFaktycznyZasiłekMiesiąc7.Text = "0,00"
        End If
        ' The total is rebuilt even when only txtZmienneWynagrodzenieMiesiąc7 changed. That box's
        ' own text is not part of the sum, so such an edit only re-reads the twelve actual-wage
        ' boxes.
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' This handler has the same three cases as month 7. Empty text is left for Leave to fill,
    ''' non-numeric text is reported and replaced with 0,00, and numeric text is kept as typed. Both
    ''' month-8 wage boxes trigger it, but only the actual-wage box is checked.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc8_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc8.TextChanged, txtZmienneWynagrodzenieMiesiąc8.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "0,00"
        Else

        End If
        ' The month-8 benefit box gets its default here, before the sum, so after the first edit
        ' in month 8 neither of its two actual boxes is blank.
        If txtZmienneFaktycznyZasiłekMiesiąc8.Text = "" Then
            txtZmienneFaktycznyZasiłekMiesiąc8.Text = "0,00"
        End If
        ' This runs after any nested TextChanged pass raised by the replacements above has
        ' finished. When the invalid-text branch was taken, the total is therefore computed twice,
        ' both times with 0,00 in month 8.
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' This is the month-9 copy of the month-7 logic. An edit in either month-9 wage box validates
    ''' only the actual-wage box.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc9_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc9.TextChanged, txtZmienneWynagrodzenieMiesiąc9.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' For example, typing 12a makes IsNumeric false, so the message appears and the box
            ' becomes 0,00. That new text re-enters this handler and passes.
            txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "0,00"
        Else

        End If
        If txtZmienneFaktycznyZasiłekMiesiąc9.Text = "" Then
            txtZmienneFaktycznyZasiłekMiesiąc9.Text = "0,00"
        End If
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Month 10 is wired like month 7, so changes to the plain month-10 wage box also re-run the
    ''' check and the total.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc10_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc10.TextChanged, txtZmienneWynagrodzenieMiesiąc10.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "0,00"
        Else

        End If
        If txtZmienneFaktycznyZasiłekMiesiąc10.Text = "" Then
            txtZmienneFaktycznyZasiłekMiesiąc10.Text = "0,00"
        End If
        ' Month 10 enters the total as whatever text the box holds now. Typed decimals count at
        ' full precision, so 100,555 is summed as is, and only the displayed total is rounded to
        ' two places.
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Month 11 follows the same three cases and the same benefit default as month 7.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc11_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc11.TextChanged, txtZmienneWynagrodzenieMiesiąc11.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "0,00"
        Else

        End If
        If txtZmienneFaktycznyZasiłekMiesiąc11.Text = "" Then
            txtZmienneFaktycznyZasiłekMiesiąc11.Text = "0,00"
        End If
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Month 12 closes the run of wage handlers, and it too is triggered by both month-12 wage
    ''' boxes.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc12_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc12.TextChanged, txtZmienneWynagrodzenieMiesiąc12.TextChanged
        If txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "0,00"
        Else

        End If
        ' As in the other months, only an empty benefit box is overwritten. Text the user already
        ' entered there stays as it is.
        If txtZmienneFaktycznyZasiłekMiesiąc12.Text = "" Then
            txtZmienneFaktycznyZasiłekMiesiąc12.Text = "0,00"
        End If
        ' By this point the branches above have left month 12 either empty, accepted by IsNumeric,
        ' or set to 0,00 before the sum reads it.
        SumaZmienneFaktyczne()
    End Sub

    ''' <summary>
    ''' Click comes only from the mouse. Tabbing into the box raises no Click, so keyboard entry
    ''' keeps the existing value while a mouse click wipes it.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc1_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc1.Click
        ' Clearing raises TextChanged on this box and leaves it empty until Leave writes 0,00, so
        ' every click discards the current entry.
        txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = ""
    End Sub

    ''' <summary>
    ''' Also wired to TextBox3.Click. Clicking TextBox3 clears the month-2 actual-wage box, not
    ''' TextBox3 itself.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc2_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc2.Click, TextBox3.Click
        ' Trace: a click in TextBox3 empties the month-2 box while focus stays in TextBox3. When
        ' TextBox3 later loses focus, the month-2 Leave handler turns the empty text back into
        ' 0,00.
        txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = ""
    End Sub

    ''' <summary>
    ''' Months 3 to 12 clear their own box the same way, and none of them keeps the prior value, so
    ''' it is gone once the box is clicked.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc3_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc3.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc4_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc4.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc5_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc5.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc6_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc6.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = ""
    End Sub

    ''' <summary>
    ''' For month 7, the clearing runs the month-7 TextChanged handler above. The empty text is
    ''' accepted, a blank month-7 benefit box becomes 0,00, and the total is recomputed with month 7
    ''' counted as 0.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc7_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc7.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc8_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc8.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc9_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc9.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc10_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc10.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = ""
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc11_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc11.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = ""
    End Sub

    ''' <summary>
    ''' Month 12 behaves like month 7: the emptied box counts as 0 in the total until the user types
    ''' or leaves the box.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc12_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc12.Click
        txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = ""
    End Sub

    ''' <summary>
    ''' Leave fires when focus moves to another control on the form. Until then, typed text stays
    ''' unformatted, so 1500 remains 1500.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc1_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc1.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "" Then
            ' The box is filled before CDbl, which throws InvalidCastException on an empty string.
            txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00"
        End If
        ' This variable is a local that exists only for this call. SumaZmienneFaktyczne later
        ' reads the formatted text, not this variable.
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc1 As Double
        ' CDbl reads with the current culture, so under a comma-decimal culture 1500,5 gives
        ' 1500.5 here before it is rewritten with two decimals.
        dblZmienneFaktyczneWynagrodzenieMiesiąc1 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text)
        ' The "." in the pattern is the current culture's decimal separator. Under a comma-decimal
        ' culture, 1234,5 becomes 1234,50 and 7 becomes 7,00, and extra decimals are rounded to
        ' two places. The new text raises TextChanged once more, which refreshes the total.
        txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc1, "0.00")
    End Sub

    ''' <summary>
    ''' Also runs when TextBox3 loses focus, and it always fills and reformats the month-2
    ''' actual-wage box.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc2_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc2.Leave, TextBox3.Leave
        ' This also runs for TextBox3, so leaving TextBox3 while the month-2 box is blank writes
        ' 0,00 there even if the month-2 box never had focus.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc2 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc2 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text)
        ' For example, 99,999 becomes 100,00, because the pattern rounds to two decimal places and
        ' adds no grouping.
        txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc2, "0.00")
    End Sub

    ''' <summary>
    ''' Months 3 to 12 repeat the month-1 steps: default an empty box to 0,00, convert it, and write
    ''' the value back with two decimals.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc3_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc3.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc3 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc3 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc3, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc4_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc4.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc4 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc4 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc4, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc5_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc5.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc5 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc5 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc5, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc6_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc6.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc6 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc6 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc6, "0.00")
    End Sub

    ''' <summary>
    ''' Trace for month 7: leaving with 5 in the box gives 5,00. That change re-runs the month-7
    ''' TextChanged handler, which accepts the number, defaults a blank benefit box and refreshes
    ''' the total.
    ''' </summary>
    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc7_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc7.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "" Then
            ' Filling the box here raises TextChanged before CDbl runs, and since the sum treats
            ' an empty box as 0 as well, the total does not move.
            txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc7 As Double
        ' By now the TextChanged handler has replaced non-numeric text with 0,00, so CDbl receives
        ' either the default or text that IsNumeric accepted.
        dblZmienneFaktyczneWynagrodzenieMiesiąc7 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc7, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc8_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc8.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc8 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc8 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc8, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc9_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc9.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc9 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc9 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc9, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc10_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc10.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc10 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc10 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc10, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc11_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc11.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc11 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc11 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text)
        txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc11, "0.00")
    End Sub

    Private Sub txtZmienneFaktyczneWynagrodzenieMiesiąc12_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc12.Leave
        If txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "0,00"
        End If
        Dim dblZmienneFaktyczneWynagrodzenieMiesiąc12 As Double
        dblZmienneFaktyczneWynagrodzenieMiesiąc12 = CDbl(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text)
        ' This is the last Leave handler. Together with Click, it gives every wage box the same
        ' cycle: cleared on click, typed into, then set to 0,00 or a two-decimal value on leave.
        txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc12, "0.00")
    End Sub
    ''' <summary>
    ''' Rebuilds the total from all twelve actual-wage boxes on every call, so it gives the same
    ''' result whichever single box changed. It returns no value.
    ''' </summary>
    Function SumaZmienneFaktyczne()
        ' An empty box counts as 0. This covers a box that a Click has just cleared and whose
        ' Leave has not yet written 0,00.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc1 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc1 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc2 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc2 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc3 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc3 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc4 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc4 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc5 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc5 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc6 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc6 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text)
        End If
        ' During the nested TextChanged pass that follows an invalid month-7 entry, this read
        ' already sees 0,00, not the rejected text.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc7 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc7 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc8 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc8 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc9 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc9 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc10 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc10 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text)
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc11 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc11 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text)
        End If
        ' Month 12 is the last box read, so after this all twelve addends are set, with blank
        ' months at 0.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "" Then
            dblZmienneFaktyczneWynagrodzenieMiesiąc12 = 0
        Else
            dblZmienneFaktyczneWynagrodzenieMiesiąc12 = Convert.ToDouble(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text)
        End If
        ' Example: 3000,00 in month 1, 2500,50 in month 2 and ten blank months give 5500,50. The
        ' pattern has no grouping, so larger totals show as 12000,00, not 12.000,00.
        lblSumaFaktyczneWynagrodzenie.Text = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc1 + dblZmienneFaktyczneWynagrodzenieMiesiąc2 + dblZmienneFaktyczneWynagrodzenieMiesiąc3 + dblZmienneFaktyczneWynagrodzenieMiesiąc4 + dblZmienneFaktyczneWynagrodzenieMiesiąc5 + dblZmienneFaktyczneWynagrodzenieMiesiąc6 + dblZmienneFaktyczneWynagrodzenieMiesiąc7 + dblZmienneFaktyczneWynagrodzenieMiesiąc8 + dblZmienneFaktyczneWynagrodzenieMiesiąc9 + dblZmienneFaktyczneWynagrodzenieMiesiąc10 + dblZmienneFaktyczneWynagrodzenieMiesiąc11 + dblZmienneFaktyczneWynagrodzenieMiesiąc12, "0.00")
    End Function

    ''' <summary>
    ''' Validates the month-1 benefit box and refreshes the benefit total. The message text is
    ''' shared with the wage boxes. Months 2 to 5 follow the same pattern.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc1.TextChanged
        ' Empty text is let through without a message, as in the wage boxes, so the user can clear
        ' the box and retype.
        If txtZmienneFaktycznyZasiłekMiesiąc1.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc1.Text) Then
            ' Only IsNumeric is tested, so a value such as 250,5 stays in the box exactly as
            ' typed, while text like abc lands here.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' As with the wage boxes, this assignment re-raises TextChanged with a numeric value,
            ' so the nested call ends after one pass.
            txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00"
        Else
        End If
        ' Fills the paired wage box when it is empty. That assignment raises the wage box's
        ' TextChanged event as well.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00"
        End If
        ' This is called last, after the paired wage box has been defaulted, so both month-1 boxes
        ' hold text when the benefit total is refreshed.
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Also wired to TextBox4.TextChanged. An edit there re-validates the month-2 benefit box, not
    ''' TextBox4.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc2.TextChanged, TextBox4.TextChanged
        ' Because TextBox4 shares this handler, typing there re-checks the month-2 benefit box,
        ' may default the month-2 wage box and refreshes the benefit total.
        If txtZmienneFaktycznyZasiłekMiesiąc2.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc2.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc2.Text = "0,00"
        Else
        End If
        ' The month-2 wage box can become 0,00 from a benefit edit alone, without the wage box
        ' ever being clicked or left.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "0,00"
        End If
        SumaZmienneFaktycznyZasiłek()
    End Sub

    ''' <summary>
    ''' Months 3 to 5 repeat the month-1 steps for their own pair of boxes.
    ''' </summary>
    Private Sub txtZmienneFaktycznyZasiłekMiesiąc3_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc3.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc3.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc3.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc3.Text = "0,00"
        Else
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        SumaZmienneFaktycznyZasiłek()
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc4_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc4.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc4.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc4.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc4.Text = "0,00"
        Else
        End If
        If txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        SumaZmienneFaktycznyZasiłek()
    End Sub

    Private Sub txtZmienneFaktycznyZasiłekMiesiąc5_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc5.TextChanged
        If txtZmienneFaktycznyZasiłekMiesiąc5.Text = "" Then

        ElseIf Not IsNumeric(txtZmienneFaktycznyZasiłekMiesiąc5.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneFaktycznyZasiłekMiesiąc5.Text = "0,00"
        Else
        End If
        ' For month 5 too, only a blank wage box is filled, so a wage already typed there is not
        ' changed by a benefit edit.
        If txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "" Then
            txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "0,00"
        End If
        ' Unlike the wage handlers, this refreshes the benefit total rather than calling
        ' SumaZmienneFaktyczne.
        SumaZmienneFaktycznyZasiłek()
    End Sub
End Class
