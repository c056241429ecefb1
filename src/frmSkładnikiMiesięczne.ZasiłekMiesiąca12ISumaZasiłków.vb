' Keeps twelve monthly benefit-eligible amounts on the form in step with their totals and their
' percentage-reduced bases. Typing in the month-12 box validates the text, refreshes the
' twelve-month amount total through SumaStałeZasiłek, and writes that month's base (the amount
' minus the percentage from nmrProcentMiesiąc12) into its label. Any change to a base label then
' re-totals all twelve bases through SumaZasiłekStałe. Clicking a month box empties it, leaving it
' normalizes the text to two decimals, and btnPrzepisz copies the twelve salary boxes into the
' benefit boxes after a Yes/No confirmation. The handlers share class-level Double fields
' (dblWynagrodzenieBrutto, dblProcent and the twelve dblStałeZasiłekMiesiąc values), so each
' calculation reads a field right after assigning it.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to the text, including changes made by code, so the month-12 Click,
    ''' Leave and btnPrzepisz handlers below all end up here. The steps run as validation, then
    ''' totals, then the base, so the later CDbl calls only see text that passed the checks or was
    ''' reset by them.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc12.TextChanged
        ' Empty text skips validation, and both later steps treat it as zero. After a Click clears
        ' the box, month 12 therefore drops to 0 in the total and in the base label.
        If txtStałeZasiłekMiesiąc12.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc12.Text) OrElse CDbl(txtStałeZasiłekMiesiąc12.Text) < 0 Then
            ' OrElse short-circuits, so CDbl runs only on text that IsNumeric accepted. Zero
            ' passes the check; only negatives and non-numbers reach this branch.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Assigning Text raises TextChanged again. The nested run sees "0", passes every check
            ' and finishes its own recalculation before this outer run continues with the same
            ' "0".
            txtStałeZasiłekMiesiąc12.Text = 0
        ElseIf CDbl(txtStałeZasiłekMiesiąc12.Text) > 99999.99 Then
            ' Reached only for numeric, non-negative text above 99999.99: 99999.99 itself is kept,
            ' while 100000 is replaced.
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            ' The literal "0,00" parses as zero only where the current culture uses a comma as the
            ' decimal separator, which matches the strings the Leave handlers write.
            txtStałeZasiłekMiesiąc12.Text = "0,00"
        End If
        ' Fills an empty month-12 salary box with 0. When the text actually changes, the
        ' assignment raises that box's own TextChanged event.
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then txtStałeWynagrodzenieMiesiąc12.Text = 0
        ' Re-totals all twelve benefit boxes into lblSumaStałeZasiłki before the base is computed.
        ' The two results do not depend on each other, so this order only decides which label
        ' updates first.
        SumaStałeZasiłek()

        ' Re-reads the box after validation, because the checks above may have replaced the text
        ' with 0 or "0,00".
        If txtStałeZasiłekMiesiąc12.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc12.Text)
        End If
        ' The NumericUpDown Value is a Decimal; converting it once here keeps the base formula in
        ' Double arithmetic.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc12.Value)

        ' Base = amount − amount / 100 × percent. For example, 1000 with 13.71 gives 1000 − 10 ×
        ' 13.71 = 862.90, shown as "862,90" under a comma-decimal culture. Writing this label
        ' fires lblPodstawaStałeZasiłekMiesiącX_TextChanged, which refreshes the total of all
        ' bases.
        lblPodstawaStałeZasiłekMiesiąc12.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Sub
    ''' <summary>
    ''' Repeats the month-12 TextChanged steps so the checks, the totals and the base can be
    ''' refreshed without an edit. No return value is assigned, so callers receive Nothing.
    ''' </summary>
    Function ZasiłekMiesiąc12()
        If txtStałeZasiłekMiesiąc12.Text = "" Then
        ElseIf Not IsNumeric(txtStałeZasiłekMiesiąc12.Text) OrElse CDbl(txtStałeZasiłekMiesiąc12.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc12.Text = 0
        ElseIf CDbl(txtStałeZasiłekMiesiąc12.Text) > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            txtStałeZasiłekMiesiąc12.Text = "0,00"
        End If
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then txtStałeWynagrodzenieMiesiąc12.Text = 0
        SumaStałeZasiłek()

        If txtStałeZasiłekMiesiąc12.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc12.Text)
        End If
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc12.Value)

        lblPodstawaStałeZasiłekMiesiąc12.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function

    ''' <summary>
    ''' Clicking a month box empties it so a new amount can be typed from scratch. For month 12, the
    ''' cleared text goes through the TextChanged handler above, which zeroes that month in both
    ''' totals.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc1.Click
        txtStałeZasiłekMiesiąc1.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc2.Click
        txtStałeZasiłekMiesiąc2.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc3.Click
        txtStałeZasiłekMiesiąc3.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc4.Click
        txtStałeZasiłekMiesiąc4.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc5.Click
        txtStałeZasiłekMiesiąc5.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc6.Click
        txtStałeZasiłekMiesiąc6.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc7.Click
        txtStałeZasiłekMiesiąc7.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc8.Click
        txtStałeZasiłekMiesiąc8.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc9.Click
        txtStałeZasiłekMiesiąc9.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc10.Click
        txtStałeZasiłekMiesiąc10.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc11.Click
        txtStałeZasiłekMiesiąc11.Text = ""
    End Sub

    Private Sub txtStałeZasiłekMiesiąc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc12.Click
        txtStałeZasiłekMiesiąc12.Text = ""
    End Sub


    ''' <summary>
    ''' Normalizes the text when focus leaves: empty text becomes "0,00", then the value is
    ''' re-rendered with two decimals, so 1500 becomes "1500,00" under a comma-decimal culture. The
    ''' text must be convertible by CDbl at this point, or CDbl throws InvalidCastException.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc1.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc1.Text = "" Then txtStałeZasiłekMiesiąc1.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc1.Text)
        txtStałeZasiłekMiesiąc1.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc2.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc2.Text = "" Then txtStałeZasiłekMiesiąc2.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc2.Text)
        txtStałeZasiłekMiesiąc2.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc3.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc3.Text = "" Then txtStałeZasiłekMiesiąc3.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc3.Text)
        txtStałeZasiłekMiesiąc3.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc4.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc4.Text = "" Then txtStałeZasiłekMiesiąc4.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc4.Text)
        txtStałeZasiłekMiesiąc4.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc5.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc5.Text = "" Then txtStałeZasiłekMiesiąc5.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc5.Text)
        txtStałeZasiłekMiesiąc5.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc6.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc6.Text = "" Then txtStałeZasiłekMiesiąc6.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc6.Text)
        txtStałeZasiłekMiesiąc6.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc7.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc7.Text = "" Then txtStałeZasiłekMiesiąc7.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc7.Text)
        txtStałeZasiłekMiesiąc7.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc8.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc8.Text = "" Then txtStałeZasiłekMiesiąc8.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc8.Text)
        txtStałeZasiłekMiesiąc8.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc9.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc9.Text = "" Then txtStałeZasiłekMiesiąc9.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc9.Text)
        txtStałeZasiłekMiesiąc9.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc10_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc10.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc10.Text = "" Then txtStałeZasiłekMiesiąc10.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc10.Text)
        txtStałeZasiłekMiesiąc10.Text = Format(dblString, "0.00")
    End Sub

    Private Sub txtStałeZasiłekMiesiąc11_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc11.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc11.Text = "" Then txtStałeZasiłekMiesiąc11.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc11.Text)
        txtStałeZasiłekMiesiąc11.Text = Format(dblString, "0.00")
    End Sub

    ''' <summary>
    ''' For month 12, each of the two Text assignments re-enters
    ''' txtStałeZasiłekMiesiąc12_TextChanged when the text changes, so leaving the box also
    ''' refreshes the total and the base.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc12_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStałeZasiłekMiesiąc12.Leave
        Dim dblString As Double
        If txtStałeZasiłekMiesiąc12.Text = "" Then txtStałeZasiłekMiesiąc12.Text = "0,00"
        dblString = CDbl(txtStałeZasiłekMiesiąc12.Text)
        txtStałeZasiłekMiesiąc12.Text = Format(dblString, "0.00")
    End Sub


    ''' <summary>
    ''' Reads all twelve benefit boxes into the class-level month fields, counting empty text as 0,
    ''' and writes their sum to lblSumaStałeZasiłki. For example, 1000 in month 1, 2000 in month 2
    ''' and the rest empty gives "3000,00". Any non-empty text must convert with CDbl, so
    ''' non-numeric text in any month throws. No return value is assigned.
    ''' </summary>
    Function SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc1.Text = "" Then
            dblStałeZasiłekMiesiąc1 = 0
        Else
            dblStałeZasiłekMiesiąc1 = CDbl(txtStałeZasiłekMiesiąc1.Text)
        End If

        If txtStałeZasiłekMiesiąc2.Text = "" Then
            dblStałeZasiłekMiesiąc2 = 0
        Else
            dblStałeZasiłekMiesiąc2 = CDbl(txtStałeZasiłekMiesiąc2.Text)
        End If

        If txtStałeZasiłekMiesiąc3.Text = "" Then
            dblStałeZasiłekMiesiąc3 = 0
        Else
            dblStałeZasiłekMiesiąc3 = CDbl(txtStałeZasiłekMiesiąc3.Text)
        End If

        If txtStałeZasiłekMiesiąc4.Text = "" Then
            dblStałeZasiłekMiesiąc4 = 0
        Else
            dblStałeZasiłekMiesiąc4 = CDbl(txtStałeZasiłekMiesiąc4.Text)
        End If

        If txtStałeZasiłekMiesiąc5.Text = "" Then
            dblStałeZasiłekMiesiąc5 = 0
        Else
            dblStałeZasiłekMiesiąc5 = CDbl(txtStałeZasiłekMiesiąc5.Text)
        End If


        If txtStałeZasiłekMiesiąc6.Text = "" Then
            dblStałeZasiłekMiesiąc6 = 0
        Else
            dblStałeZasiłekMiesiąc6 = CDbl(txtStałeZasiłekMiesiąc6.Text)
        End If

        If txtStałeZasiłekMiesiąc7.Text = "" Then
            dblStałeZasiłekMiesiąc7 = 0
        Else
            dblStałeZasiłekMiesiąc7 = CDbl(txtStałeZasiłekMiesiąc7.Text)
        End If

        If txtStałeZasiłekMiesiąc8.Text = "" Then
            dblStałeZasiłekMiesiąc8 = 0
        Else
            dblStałeZasiłekMiesiąc8 = CDbl(txtStałeZasiłekMiesiąc8.Text)
        End If


        If txtStałeZasiłekMiesiąc9.Text = "" Then
            dblStałeZasiłekMiesiąc9 = 0
        Else
            dblStałeZasiłekMiesiąc9 = CDbl(txtStałeZasiłekMiesiąc9.Text)
        End If

        If txtStałeZasiłekMiesiąc10.Text = "" Then
            dblStałeZasiłekMiesiąc10 = 0
        Else
            dblStałeZasiłekMiesiąc10 = CDbl(txtStałeZasiłekMiesiąc10.Text)
        End If

        If txtStałeZasiłekMiesiąc11.Text = "" Then
            dblStałeZasiłekMiesiąc11 = 0
        Else
            dblStałeZasiłekMiesiąc11 = CDbl(txtStałeZasiłekMiesiąc11.Text)
        End If

        If txtStałeZasiłekMiesiąc12.Text = "" Then
            dblStałeZasiłekMiesiąc12 = 0
        Else
            dblStałeZasiłekMiesiąc12 = CDbl(txtStałeZasiłekMiesiąc12.Text)
        End If

        ' The month fields keep these per-month amounts after the call, so they hold the values
        ' used by the last total.
        lblSumaStałeZasiłki.Text = Format(dblStałeZasiłekMiesiąc1 + dblStałeZasiłekMiesiąc2 + dblStałeZasiłekMiesiąc3 + dblStałeZasiłekMiesiąc4 + dblStałeZasiłekMiesiąc5 + dblStałeZasiłekMiesiąc6 + dblStałeZasiłekMiesiąc7 + dblStałeZasiłekMiesiąc8 + dblStałeZasiłekMiesiąc9 + dblStałeZasiłekMiesiąc10 + dblStałeZasiłekMiesiąc11 + dblStałeZasiłekMiesiąc12, "0.00")

    End Function

    ''' <summary>
    ''' One handler serves all twelve base labels. Whichever month's base changes, the whole base
    ''' total is rebuilt from every label rather than adjusted by the difference, so the total
    ''' cannot drift from the labels.
    ''' </summary>
    Private Sub lblPodstawaStałeZasiłekMiesiącX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPodstawaStałeZasiłekMiesiąc1.TextChanged, lblPodstawaStałeZasiłekMiesiąc2.TextChanged, lblPodstawaStałeZasiłekMiesiąc3.TextChanged, lblPodstawaStałeZasiłekMiesiąc4.TextChanged, lblPodstawaStałeZasiłekMiesiąc5.TextChanged, lblPodstawaStałeZasiłekMiesiąc6.TextChanged, lblPodstawaStałeZasiłekMiesiąc7.TextChanged, lblPodstawaStałeZasiłekMiesiąc8.TextChanged, lblPodstawaStałeZasiłekMiesiąc9.TextChanged, lblPodstawaStałeZasiłekMiesiąc10.TextChanged, lblPodstawaStałeZasiłekMiesiąc11.TextChanged, lblPodstawaStałeZasiłekMiesiąc12.TextChanged
        SumaZasiłekStałe()
    End Sub

    Function SumaZasiłekStałe()
        Dim dblZasiłekStałyMiesiąc1 As Double
        Dim dblZasiłekStałyMiesiąc2 As Double
        Dim dblZasiłekStałyMiesiąc3 As Double
        Dim dblZasiłekStałyMiesiąc4 As Double
        Dim dblZasiłekStałyMiesiąc5 As Double
        Dim dblZasiłekStałyMiesiąc6 As Double
        Dim dblZasiłekStałyMiesiąc7 As Double
        Dim dblZasiłekStałyMiesiąc8 As Double
        Dim dblZasiłekStałyMiesiąc9 As Double
        Dim dblZasiłekStałyMiesiąc10 As Double
        Dim dblZasiłekStałyMiesiąc11 As Double
        Dim dblZasiłekStałyMiesiąc12 As Double

        If lblPodstawaStałeZasiłekMiesiąc1.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc1.Text = "" Then
            dblZasiłekStałyMiesiąc1 = 0
        Else
            dblZasiłekStałyMiesiąc1 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc1.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc2.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc2.Text = "" Then
            dblZasiłekStałyMiesiąc2 = 0
        Else
            dblZasiłekStałyMiesiąc2 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc2.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc3.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc3.Text = "" Then
            dblZasiłekStałyMiesiąc3 = 0
        Else
            dblZasiłekStałyMiesiąc3 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc3.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc4.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc4.Text = "" Then
            dblZasiłekStałyMiesiąc4 = 0
        Else
            dblZasiłekStałyMiesiąc4 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc4.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc5.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc5.Text = "" Then
            dblZasiłekStałyMiesiąc5 = 0
        Else
            dblZasiłekStałyMiesiąc5 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc5.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc6.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc6.Text = "" Then
            dblZasiłekStałyMiesiąc6 = 0
        Else
            dblZasiłekStałyMiesiąc6 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc6.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc7.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc7.Text = "" Then
            dblZasiłekStałyMiesiąc7 = 0
        Else
            dblZasiłekStałyMiesiąc7 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc7.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc8.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc8.Text = "" Then
            dblZasiłekStałyMiesiąc8 = 0
        Else
            dblZasiłekStałyMiesiąc8 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc8.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc9.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc9.Text = "" Then
            dblZasiłekStałyMiesiąc9 = 0
        Else
            dblZasiłekStałyMiesiąc9 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc9.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc10.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc10.Text = "" Then
            dblZasiłekStałyMiesiąc10 = 0
        Else
            dblZasiłekStałyMiesiąc10 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc10.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc11.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc11.Text = "" Then
            dblZasiłekStałyMiesiąc11 = 0
        Else
            dblZasiłekStałyMiesiąc11 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc11.Text)
        End If

        If lblPodstawaStałeZasiłekMiesiąc12.Text = "0,00" Or lblPodstawaStałeZasiłekMiesiąc12.Text = "" Then
            dblZasiłekStałyMiesiąc12 = 0
        Else
            dblZasiłekStałyMiesiąc12 = Convert.ToDouble(lblPodstawaStałeZasiłekMiesiąc12.Text)
        End If

        ' Adds the twelve bases; for example, bases of 862,90 and 431,45 with the rest zero give
        ' "1294,35".
        lblPodstawaSumaStałeZasiłekMiesiąc.Text = Format(dblZasiłekStałyMiesiąc1 + dblZasiłekStałyMiesiąc2 + dblZasiłekStałyMiesiąc3 + dblZasiłekStałyMiesiąc4 + dblZasiłekStałyMiesiąc5 + dblZasiłekStałyMiesiąc6 + dblZasiłekStałyMiesiąc7 + dblZasiłekStałyMiesiąc8 + dblZasiłekStałyMiesiąc9 + dblZasiłekStałyMiesiąc10 + dblZasiłekStałyMiesiąc11 + dblZasiłekStałyMiesiąc12, "0.00")

    End Function

    ''' <summary>
    ''' Copies each month's salary text into the matching benefit box, months 1 through 12, only
    ''' after the user answers Yes. Answering No leaves every box untouched.
    ''' </summary>
    Private Sub btnPrzepisz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrzepisz.Click
        Dim intOdpowiedź As MsgBoxResult

        Dim mbsInfo As MsgBoxStyle
        mbsInfo = MsgBoxStyle.YesNo

        intOdpowiedź = MsgBox("Czy chcesz przekopiować wartości wynagrodzeń wliczane do podstawy wynagrodzenia chorobowego jako wliczane również do zasiłku chorobowego?", mbsInfo, "Kopiowanie wynagrodzeń")
        If intOdpowiedź = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Each assignment raises the target box's TextChanged when the text differs, so month 12's
        ' copy is validated and its base recomputed as if typed. Copying an empty salary leaves
        ' that benefit box empty.
        txtStałeZasiłekMiesiąc1.Text = txtStałeWynagrodzenieMiesiąc1.Text
        txtStałeZasiłekMiesiąc2.Text = txtStałeWynagrodzenieMiesiąc2.Text
        txtStałeZasiłekMiesiąc3.Text = txtStałeWynagrodzenieMiesiąc3.Text
        txtStałeZasiłekMiesiąc4.Text = txtStałeWynagrodzenieMiesiąc4.Text
        txtStałeZasiłekMiesiąc5.Text = txtStałeWynagrodzenieMiesiąc5.Text
        txtStałeZasiłekMiesiąc6.Text = txtStałeWynagrodzenieMiesiąc6.Text
        txtStałeZasiłekMiesiąc7.Text = txtStałeWynagrodzenieMiesiąc7.Text
        txtStałeZasiłekMiesiąc8.Text = txtStałeWynagrodzenieMiesiąc8.Text
        txtStałeZasiłekMiesiąc9.Text = txtStałeWynagrodzenieMiesiąc9.Text
        txtStałeZasiłekMiesiąc10.Text = txtStałeWynagrodzenieMiesiąc10.Text
        txtStałeZasiłekMiesiąc11.Text = txtStałeWynagrodzenieMiesiąc11.Text
        txtStałeZasiłekMiesiąc12.Text = txtStałeWynagrodzenieMiesiąc12.Text

    End Sub
End Class
