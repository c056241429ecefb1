''' <summary>
''' Lets the user override four working-day counts held by frmSkładnikiKwartalne. On load,
''' WprowadzenieDanych copies that form's four labels and four counts into this one and enables only
''' the boxes whose count is not "0". Each box's TextChanged handler rejects non-numeric or negative
''' text by clearing it, and clicking a box clears it for retyping. After a Yes/No confirmation,
''' saving writes the four counts back to frmSkładnikiKwartalne, with empty ones written as "0".
''' Cancelling clears the boxes and hides the form without writing anything back.
''' </summary>
Public Class frmZmianaDniPracyKwartału

    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        Dim MsgBoxResult As MsgBoxResult           'deklaracja zmiennej
        Dim MsgBoxStyle As MsgBoxStyle = vbYesNo   'deklaracja stylu
        MsgBoxResult = MsgBox("Czy na pewno chcesz zastąpić wartości domyślne własnymi?", MsgBoxStyle, "Zmiana wartości domyślnych")

        ' Answering No leaves before Me.Hide, so the form stays open with its edits. Yes copies
        ' the counts and then hides the form.
        If MsgBoxResult = MsgBoxResult.No Then
            Exit Sub
        Else
            ' Empty boxes, for example after a click cleared one or validation rejected input, are
            ' written back as "0", so the parent never receives empty text.
            If txtMiałPrzepracowaćMiesiąc1.Text = "" Then txtMiałPrzepracowaćMiesiąc1.Text = "0"
            If txtMiałPrzepracowaćMiesiąc2.Text = "" Then txtMiałPrzepracowaćMiesiąc2.Text = "0"
            If txtMiałPrzepracowaćMiesiąc3.Text = "" Then txtMiałPrzepracowaćMiesiąc3.Text = "0"
            If txtMiałPrzepracowaćMiesiąc4.Text = "" Then txtMiałPrzepracowaćMiesiąc4.Text = "0"

            frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał1.Text = txtMiałPrzepracowaćMiesiąc1.Text
            frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał2.Text = txtMiałPrzepracowaćMiesiąc2.Text
            frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał3.Text = txtMiałPrzepracowaćMiesiąc3.Text
            frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał4.Text = txtMiałPrzepracowaćMiesiąc4.Text

        End If
        Me.Hide()
    End Sub

    Private Sub frmZmianaDniPracyKwartału_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WprowadzenieDanych()
    End Sub

    ''' <summary>
    ''' Declared as a Function without a return type, it returns Nothing. Load calls it only for its
    ''' side effects of filling the labels and boxes from frmSkładnikiKwartalne.
    ''' </summary>
    Function WprowadzenieDanych()


        lblMiesiąc1.Text = frmSkładnikiKwartalne.lblKwartał1.Text       'wpisanie miesięcy
        lblMiesiąc2.Text = frmSkładnikiKwartalne.lblKwartał2.Text       'do etykiet ręcznie
        lblMiesiąc3.Text = frmSkładnikiKwartalne.lblKwartał3.Text       'można wstawić wartości domyślne z "frmSKładnikiKwartalne",
        lblMiesiąc4.Text = frmSkładnikiKwartalne.lblKwartał4.Text       'ponieważ ta wartość w każdej sytuacji pozostaje taka sama

        txtMiałPrzepracowaćMiesiąc1.Text = frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał1.Text   'każdy kwartał będzie wpisywany ręcznie
        txtMiałPrzepracowaćMiesiąc2.Text = frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał2.Text   'inicjowana jest zawartość tex boxów
        txtMiałPrzepracowaćMiesiąc3.Text = frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał3.Text   'zawartością z ramki nadrzędnej
        txtMiałPrzepracowaćMiesiąc4.Text = frmSkładnikiKwartalne.txtMiałPrzepracowaćKwartał4.Text

        ' Enabling is a plain string test. A parent value of "0" disables the box, while "21"
        ' enables it. Text such as "00" or "" also enables it, because only an exact "0" matches.
        If txtMiałPrzepracowaćMiesiąc1.Text <> "0" Then
            txtMiałPrzepracowaćMiesiąc1.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc1.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc2.Text <> "0" Then
            txtMiałPrzepracowaćMiesiąc2.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc2.Enabled = False
        End If

        If txtMiałPrzepracowaćMiesiąc3.Text <> "0" Then
            txtMiałPrzepracowaćMiesiąc3.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc3.Enabled = False
        End If

        If txtMiałPrzepracowaćMiesiąc4.Text <> "0" Then
            txtMiałPrzepracowaćMiesiąc4.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc4.Enabled = False
        End If
    End Function

    Private Sub txtMiałPrzepracowaćMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc1.TextChanged
        ' Empty text is accepted silently. This stops the handler from looping when it clears the
        ' box itself below, and keeps Cancel and the Click handlers from raising the error
        ' message.
        If txtMiałPrzepracowaćMiesiąc1.Text = "" Then Exit Sub
        ' Only the numeric form and a lower bound of 0 are checked; MaxLength limits typed input
        ' to two characters.
        If Not (IsNumeric(txtMiałPrzepracowaćMiesiąc1.Text)) OrElse CDbl(txtMiałPrzepracowaćMiesiąc1.Text) < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc1.Text = ""
            Exit Sub
        Else

        End If
    End Sub

    ''' <summary>
    ''' This applies the same rule as the first box, to box 2. The handler's name differs from the
    ''' control it serves, so the Handles clause is what binds them.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc2_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc2.TextChanged
        If txtMiałPrzepracowaćMiesiąc2.Text = "" Then Exit Sub
        If Not (IsNumeric(txtMiałPrzepracowaćMiesiąc2.Text)) OrElse CDbl(txtMiałPrzepracowaćMiesiąc2.Text) < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc2.Text = ""
            Exit Sub
        Else

        End If
    End Sub

    Private Sub txtPrzepracowałMiesiąc3_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc3.TextChanged
        If txtMiałPrzepracowaćMiesiąc3.Text = "" Then Exit Sub
        If Not (IsNumeric(txtMiałPrzepracowaćMiesiąc3.Text)) OrElse CDbl(txtMiałPrzepracowaćMiesiąc3.Text) < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc3.Text = ""
            Exit Sub
        Else

        End If
    End Sub

    Private Sub txtPrzepracowałMiesiąc4_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc4.TextChanged
        If txtMiałPrzepracowaćMiesiąc4.Text = "" Then Exit Sub
        If Not (IsNumeric(txtMiałPrzepracowaćMiesiąc4.Text)) OrElse CDbl(txtMiałPrzepracowaćMiesiąc4.Text) < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc4.Text = ""
            Exit Sub
        Else

        End If
    End Sub

    ''' <summary>
    ''' Cancel writes nothing back to frmSkładnikiKwartalne. The cleared boxes stay empty until
    ''' WprowadzenieDanych refills them.
    ''' </summary>
    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        txtMiałPrzepracowaćMiesiąc1.Text = ""
        txtMiałPrzepracowaćMiesiąc2.Text = ""
        txtMiałPrzepracowaćMiesiąc3.Text = ""
        txtMiałPrzepracowaćMiesiąc4.Text = ""
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A click wipes the box so a new count can be typed. If the box is left empty, saving writes
    ''' "0" for it.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc1_Click(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc1.Click
        txtMiałPrzepracowaćMiesiąc1.Text = ""
    End Sub

    Private Sub txtMiałPrzepracowaćMiesiąc2_Click(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc2.Click
        txtMiałPrzepracowaćMiesiąc2.Text = ""
    End Sub

    Private Sub txtMiałPrzepracowaćMiesiąc3_Click(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc3.Click
        txtMiałPrzepracowaćMiesiąc3.Text = ""
    End Sub

    Private Sub txtMiałPrzepracowaćMiesiąc4_Click(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc4.Click
        txtMiałPrzepracowaćMiesiąc4.Text = ""
    End Sub
End Class
