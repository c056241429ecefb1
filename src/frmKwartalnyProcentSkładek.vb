''' <summary>
''' Computes contributions as a percentage of the quarterly base and passes it to
''' frmSkładnikiKwartalne.
''' </summary>
Public Class frmKwartalnyProcentSkładek

    ''' <summary>
    ''' Contributions amount and quarterly base, kept in sync with the text boxes by their
    ''' TextChanged handlers and read again when saving.
    ''' </summary>
    Private dblSkładki As Double
    Private dblPrzychód As Double
    Private dblProcentSkładki As Double

    ''' <summary>
    ''' Checks run in order: no computed percentage, a percentage above 13.71, then an empty field
    ''' or zero base. Only when all pass is the percentage written to
    ''' frmSkładnikiKwartalne.dblProcent; every failure leaves the window open.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(sender As System.Object, e As System.EventArgs) Handles btnZapiszZamknij.Click
        If lblProcent.Text = "" Then
            MsgBox("Dane niekompletne lub wprowadzone niepoprawnie! Jeżeli chcesz zamknąć okno bez zapisywania danych naciśnij przycisk 'Anuluj'.")
        ElseIf lblProcent.Text > 13.71 Then
            MsgBox("Niepoprawna wartość procentu składek - nie może być większy niż 13,71%! Popraw wprowadzone dane lub zamknij okno bez zapisywania przyciskiem 'Anuluj'!")
        ElseIf txtPrzychód.Text = "" Or txtSkładki.Text = "" Or dblPrzychód = 0 Then
            MsgBox("Dane nie zostały wprowadzone poprawnie! Pola wartości przychodu i składek ubezpieczeń społecznych nie mogą być puste. Popraw wprowadzone dane lub zamknij bez zapisywania przyciskiem 'Anuluj'.")
        Else
            ' Recomputed from the fields and rounded to two decimals, e.g. 1371 / 10000 * 100 =
            ' 13.71.
            frmSkładnikiKwartalne.dblProcent = CDbl(Format((dblSkładki / dblPrzychód) * 100, "0.00"))
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Closes without writing any percentage to frmSkładnikiKwartalne.
    ''' </summary>
    Private Sub btnAnuluj_Click(sender As System.Object, e As System.EventArgs) Handles btnAnuluj.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the contributions text into dblSkładki, then recomputes the label whenever a base
    ''' is present.
    ''' </summary>
    Private Sub txtSkładki_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSkładki.TextChanged
        If txtSkładki.Text = "" Then
            dblSkładki = CDbl(0)
        ElseIf Not IsNumeric(txtSkładki.Text) Then
            MsgBox("Niepoprawne dane! Wprowadzona wartość musi być liczbą!")
            ' Clearing the text raises TextChanged again, which takes the empty branch and sets
            ' the amount to zero.
            txtSkładki.Text = ""
        ElseIf CDbl(txtSkładki.Text) < 0 Then
            MsgBox("Niepoprawne dane! Wartość składek nie może być ujemna!")
            txtSkładki.Text = ""
        Else
            dblSkładki = Convert.ToDouble(txtSkładki.Text)
        End If

        ' These texts are skipped so the percentage is never divided by a zero base.
        If txtPrzychód.Text = "" Or txtPrzychód.Text = "0,00" Then

        Else
            dblPrzychód = Convert.ToDouble(txtPrzychód.Text)

            ' An amount above the base is cleared. For example, base 1000 and contributions 1200:
            ' the clear re-enters this handler with empty text, so dblSkładki becomes 0 and the
            ' label shows 0.00.
            If dblSkładki > dblPrzychód Then
                MsgBox("Nieopoprawne dane! Wartość składek ubezpieczeń społecznych nie może być większa od przychodu stanowiącego podstawę ich wyliczeń.")
                txtSkładki.Text = ""
            Else
                ' For example, 137.10 / 1000 * 100 = 13.71, shown with two decimals.
                lblProcent.Text = ((Format(CDbl(dblSkładki / dblPrzychód * 100), "0.00")))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the contributions handler for the base. A valid base also enables the contributions
    ''' field.
    ''' </summary>
    Private Sub txtPrzychód_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPrzychód.TextChanged
        If txtPrzychód.Text = "" Then
            dblPrzychód = CDbl(0)
            ' Contributions stay disabled until a valid base is entered.
            txtSkładki.Enabled = False
        ElseIf Not IsNumeric(txtPrzychód.Text) Then
            MsgBox("Niepoprawne dane! Wprowadzona wartość musi być liczbą!")
            txtPrzychód.Text = ""
        ElseIf txtPrzychód.Text > CDbl(299999.97) Then
            MsgBox("Wartość wynagrodzenia przekracza kwotę 299.999,97 zł! Program nie obsługuje wartości powyżej tej kwoty!")
            txtPrzychód.Text = ""
            ' Clearing the text has already re-raised this handler, which zeroed the base and
            ' disabled contributions, so the recompute below is skipped.
            Exit Sub
        Else
            dblPrzychód = Convert.ToDouble(txtPrzychód.Text)
            txtSkładki.Enabled = True
        End If

        ' The percentage is recomputed only when both fields hold values.
        If txtSkładki.Text = "" Or txtSkładki.Text = "0,00" Or txtPrzychód.Text = "" Then

        Else
            dblSkładki = Convert.ToDouble(txtSkładki.Text)

            If dblSkładki > dblPrzychód Then
                MsgBox("Nieopoprawne dane! Wartość składek ubezpieczeń społecznych nie może być większa od przychodu stanowiącego podstawę ich wyliczeń.")
                ' Here the base is cleared instead of the contributions. The nested call skips the
                ' recompute, and saving is then blocked by the empty-field check.
                txtPrzychód.Text = ""
            Else
                lblProcent.Text = ((Format(CDbl(dblSkładki / dblPrzychód * 100), "0.00")))
            End If
        End If
    End Sub

    Private Sub txtPrzychód_Leave(sender As Object, e As System.EventArgs) Handles txtPrzychód.Leave
        If txtPrzychód.Text <> "" Then
            ' This local shadows the field, so only the displayed text is reformatted. The
            ' reformat raises TextChanged once more.
            Dim dblPrzychód As Double = CDbl(txtPrzychód.Text)
            txtPrzychód.Text = Format(CDbl(dblPrzychód), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Works like the base Leave handler: a shadowing local, and a reformat that raises TextChanged
    ''' again.
    ''' </summary>
    Private Sub txtSkładki_Leave(sender As Object, e As System.EventArgs) Handles txtSkładki.Leave
        If txtSkładki.Text <> "" Then
            Dim dblSkładki As Double = CDbl(txtSkładki.Text)
            txtSkładki.Text = Format(CDbl(dblSkładki), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Puts the cursor in the base field when the form opens, since contributions need a valid base
    ''' first.
    ''' </summary>
    Private Sub frmOblicz_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtPrzychód.Select()
    End Sub
End Class
