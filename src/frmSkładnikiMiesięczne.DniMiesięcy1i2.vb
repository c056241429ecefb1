' Validates the day counts typed for months 1 and 2: days worked, days required, and sickness,
' maternity, care, unpaid and unexcused absence days. Each TextChanged handler rejects bad text.
' The worked-days and required-days handlers also reset absences and tick or untick the month's
' checkbox by comparing worked plus unexcused days with half the required days. Every TextChanged
' handler then checks that worked days plus all absences equal the required days, paints the
' month's six boxes black or red, and sets or clears the shared message label. Leave handlers turn
' a blank box into 0, which raises that box's TextChanged again.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking the box wipes its contents, so the next count is typed into an empty field.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc12_Click(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc12.Click
        txtPrzepracowałMiesiąc12.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in month 1's worked-days box. A valid entry sets all five absence
    ''' boxes back to 0, so absences have to be entered after the worked days. The later steps then
    ''' redo the half-month rule and the sum check from the boxes as they now stand.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        ' Empty text is allowed while typing and skips both validation and the reset; the steps
        ' below treat it as 0 worked days.
        If txtPrzepracowałMiesiąc1.Text = "" Then
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc1.Text) Then
            ' Clearing the box inside its own handler raises this handler again with empty text,
            ' which takes the first branch, so the message is not shown a second time.
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtPrzepracowałMiesiąc1.Text = ""
        Else
            ' The check above has already accepted the text only as a whole number of 0 or more.
            Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
            If PrzepracowałDni < ZobowiązanyDni Then
                ' Each assignment that changes an absence box raises that box's TextChanged
                ' handler, which runs its own sum check partway through the reset. The check at
                ' the end of this method runs last and sets the final colours. The integer 0 is
                ' converted to the text "0" on assignment.
                txtChoroba1.Text = 0
                txtMacierzyński1.Text = "0"
                txtBezpłatny1.Text = "0"
                txtOpieka1.Text = "0"
                txtNieusprawiedliwiona1.Text = "0"
            Else
                txtChoroba1.Text = "0"
                txtMacierzyński1.Text = "0"
                txtBezpłatny1.Text = "0"
                txtOpieka1.Text = "0"
                txtNieusprawiedliwiona1.Text = "0"
            End If
        End If
        ' A blank box counts as 0 worked days for the half-month rule; TryParse would also give 0
        ' for it.
        If txtPrzepracowałMiesiąc1.Text = "" Then
            PrzepracowałDni = 0
        Else : Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        End If
        ' If the required-days box is empty or not a whole number, TryParse leaves 0. The limit is
        ' then 0, and the month is ticked.
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        If txtNieusprawiedliwiona1.Text = "" Then
            NieusprawiedliwionaDni = 0
        Else : Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        End If
        ' The month is ticked only when worked plus unexcused days reach half the required days.
        ' Because the division is floating-point, 21 required days give a limit of 10.5. With 10
        ' worked and 0 unexcused, 10 < 10.5 clears the box, while 11 worked ticks it. With 0
        ' required days, any count, even 0, ticks it.
        If PrzepracowałDni + NieusprawiedliwionaDni < ZobowiązanyDni / 2 Then
            ' Only the ticked branch sets Enabled; this branch leaves the checkbox's Enabled state
            ' as it was.
            chbMiesiąc1.Checked = False
        Else
            chbMiesiąc1.Checked = True
            chbMiesiąc1.Enabled = True
        End If
        ' All six counts are re-read from the boxes, which picks up the zeros written by the reset
        ' above. An empty or non-numeric box counts as 0, because TryParse gives 0 when it fails.
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        ' The month balances when worked days plus all five absence kinds equal the required days,
        ' for example 20 required = 15 worked + 3 sickness + 2 unpaid. An unticked month is also
        ' painted black here, so this handler never shows a month under the half-month limit in
        ' red.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni OrElse chbMiesiąc1.Checked = False Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            ' lblKomunikatIlośćDni is shared by all months. Its TextChanged handler puts the
            ' message back while another month is still red.
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' On leaving month 1's worked-days box, a blank entry becomes 0, and a sickness warning
    ''' appears if month 1 has any sick days.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc1_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc1.Leave
        ' Writing "0" raises txtPrzepracowałMiesiąc1_TextChanged, which resets all five absence
        ' boxes of month 1 to 0 before the sickness check below. A blank box therefore never leads
        ' to the warning.
        If txtPrzepracowałMiesiąc1.Text = "" Then
            txtPrzepracowałMiesiąc1.Text = "0"
        End If
        ' The comparison converts the sickness text to a number, so "3" is compared as 3. The
        ' message names the month using lblMiesiąc1's text.
        If txtChoroba1.Text > 0 Then
            MsgBox("Za miesiąc " & lblMiesiąc1.Text & " zostały wykazane dni nieobecności spowodowane chorobą!" & vbNewLine & vbNewLine & _
                    " Jeżeli przerwa między nieobecnościami spowodowanymi chorobą w różnych miesiącach jest mniejsza niż trzy pełne miesiące kalendarzowe to podstawa wynagrodzenia chorobowego obecnej nieobecności będzie taka sama jak wyliczona i przyjęta dla poprzedniej choroby (od tej reguły istnieją jednak wyjątki!)." & vbNewLine & vbNewLine & _
                    "Obecnie można:" & vbNewLine & _
                    "1. kontynuować dalsze wyliczenia (np. w sytuacji konieczności przeliczenia wynagrodzenia w związku ze zmianą etatu," & vbNewLine & _
                    "2. zakończyć wyliczenia i przyjąć za podstawę wynagrodzenia chorobowego taką samą podstawę jak przy poprzedniej chorobie.", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Sickness days do not count toward the half-month limit. Unlike the worked-days handler, this
    ''' one leaves chbMiesiąc1 alone; it only validates the box and re-runs the sum check.
    ''' </summary>
    Private Sub txtChoroba1_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        ' Empty and valid text need no action here; only text that is not a whole number of 0 or
        ' more is rejected and cleared.
        If txtChoroba1.Text = "" Then
        ElseIf Not JestLiczbąDni(txtChoroba1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtChoroba1.Text = ""
        Else
        End If
        ' Each box is parsed with TryParse, which gives 0 for empty or invalid text, so a box
        ' cleared above counts as 0 in the sum.
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        ' This condition has no OrElse for an unticked checkbox. If the sum is off and chbMiesiąc1
        ' is unticked, neither branch runs, and the colours and label keep whatever the last
        ' handler set.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' A blank box becomes 0 on leaving, which raises txtChoroba1_TextChanged and its sum check.
    ''' </summary>
    Private Sub txtChoroba1_Leave(sender As Object, e As EventArgs) Handles txtChoroba1.Leave
        If txtChoroba1.Text = "" Then
            txtChoroba1.Text = "0"
        End If
        ' The warning appears each time focus leaves this box while it holds a positive count, not
        ' only when the value has changed.
        If txtChoroba1.Text > 0 Then
            MsgBox("Za miesiąc " & lblMiesiąc1.Text & " zostały wykazane dni nieobecności spowodowane chorobą!" & vbNewLine & vbNewLine & _
                    " Jeżeli przerwa między nieobecnościami spowodowanymi chorobą w różnych miesiącach jest mniejsza niż trzy pełne miesiące kalendarzowe to podstawa wynagrodzenia chorobowego obecnej nieobecności będzie taka sama jak wyliczona i przyjęta dla poprzedniej choroby (od tej reguły istnieją jednak wyjątki!)." & vbNewLine & vbNewLine & _
                    "Obecnie można:" & vbNewLine & _
                    "1. kontynuować dalsze wyliczenia (np. w sytuacji konieczności przeliczenia wynagrodzenia w związku ze zmianą etatu," & vbNewLine & _
                    "2. zakończyć wyliczenia i przyjąć za podstawę wynagrodzenia chorobowego taką samą podstawę jak przy poprzedniej chorobie.", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Unexcused days count toward the half-month limit together with worked days. This handler
    ''' therefore re-decides chbMiesiąc1 as well as re-running the sum check.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona1_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        If txtNieusprawiedliwiona1.Text = "" Then
        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtNieusprawiedliwiona1.Text = ""
        End If
        ' With 10 worked, 1 unexcused and 21 required, 11 ≥ 10.5 ticks the month; with 0
        ' unexcused, 10 < 10.5 would untick it.
        If txtPrzepracowałMiesiąc1.Text = "" Then
            PrzepracowałDni = 0
        Else : Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        If txtNieusprawiedliwiona1.Text = "" Then
            NieusprawiedliwionaDni = 0
        Else : Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        End If
        If PrzepracowałDni + NieusprawiedliwionaDni < ZobowiązanyDni / 2 Then
            chbMiesiąc1.Checked = False
        Else
            chbMiesiąc1.Checked = True
            chbMiesiąc1.Enabled = True
        End If
        ' Any change to the tick state made above matters only for the red branch below, which
        ' reads chbMiesiąc1 directly.
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        ' An unbalanced month that has just been unticked keeps its previous colours, because only
        ' a ticked month reaches the red branch.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' This only fills in 0 for a blank box. The TextChanged it raises updates both the checkbox
    ''' and the sum check.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona1_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona1.Leave
        If txtNieusprawiedliwiona1.Text = "" Then
            txtNieusprawiedliwiona1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Like sickness, maternity days sit outside the half-month limit. This handler validates the
    ''' box and repaints month 1 from the sum check only.
    ''' </summary>
    Private Sub txtMacierzyński1_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        If txtMacierzyński1.Text = "" Then
        ElseIf Not JestLiczbąDni(txtMacierzyński1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtMacierzyński1.Text = ""
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' A blank box becomes 0, so txtMacierzyński1_TextChanged runs once more. The sum is unchanged,
    ''' because a blank box already counted as 0.
    ''' </summary>
    Private Sub txtMacierzyński1_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński1.Leave
        If txtMacierzyński1.Text = "" Then
            txtMacierzyński1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the maternity handler, for care days: validate the box, re-read all six month-1
    ''' boxes and repaint them.
    ''' </summary>
    Private Sub txtOpieka1_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        If txtOpieka1.Text = "" Then
        ElseIf Not JestLiczbąDni(txtOpieka1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtOpieka1.Text = ""
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        ' For example, 21 required, 18 worked and 2 care days give 20, so all six boxes turn red
        ' while chbMiesiąc1 is ticked.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' A blank box becomes 0, which re-runs the care box's sum check.
    ''' </summary>
    Private Sub txtOpieka1_Leave(sender As Object, e As EventArgs) Handles txtOpieka1.Leave
        If txtOpieka1.Text = "" Then
            txtOpieka1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Unpaid-leave days follow the same validate-and-sum flow and do not change chbMiesiąc1.
    ''' </summary>
    Private Sub txtBezpłatny1_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        If txtBezpłatny1.Text = "" Then
        ElseIf Not JestLiczbąDni(txtBezpłatny1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtBezpłatny1.Text = ""
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        ' For example, 20 required, 12 worked and 8 unpaid days balance (12 + 8 = 20), so the
        ' month turns black and the shared label is cleared.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Fills a blank unpaid box with 0 on leaving, re-running its sum check.
    ''' </summary>
    Private Sub txtBezpłatny1_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny1.Leave
        If txtBezpłatny1.Text = "" Then
            txtBezpłatny1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Runs when month 1's required-days count changes. If worked days are filled in, only sickness
    ''' is set back to 0; the other absence boxes keep their values. The half-month rule and the sum
    ''' check are then redone against the new required count.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc1.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        If txtPrzepracowałMiesiąc1.Text = "" Then
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
            If PrzepracowałDni <= ZobowiązanyDni Then
                ' If this changes the text, txtChoroba1_TextChanged runs its sum check at once,
                ' already using the new required count. CStr(0) gives "0".
                txtChoroba1.Text = CStr(0)
            Else
                txtChoroba1.Text = "0"
            End If
        End If
        ' A blank worked-days box counts as 0 for the limit below.
        If txtPrzepracowałMiesiąc1.Text = "" Then
            PrzepracowałDni = 0
        Else : Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        If txtNieusprawiedliwiona1.Text = "" Then
            NieusprawiedliwionaDni = 0
        Else : Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        End If
        ' Changing the required days moves the limit. Raising it from 20 to 24 moves the limit
        ' from 10 to 12, so a month with 11 worked and 0 unexcused days goes from ticked to
        ' unticked.
        If PrzepracowałDni + NieusprawiedliwionaDni < ZobowiązanyDni / 2 Then
            chbMiesiąc1.Checked = False
        Else
            chbMiesiąc1.Checked = True
            chbMiesiąc1.Enabled = True
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc1.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba1.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński1.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka1.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny1.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona1.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, ZobowiązanyDni)
        ' As in the absence handlers, only a ticked month can turn red here. An unbalanced,
        ' unticked month keeps its earlier colours.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Black
            txtMacierzyński1.ForeColor = Color.Black
            txtChoroba1.ForeColor = Color.Black
            txtOpieka1.ForeColor = Color.Black
            txtBezpłatny1.ForeColor = Color.Black
            txtNieusprawiedliwiona1.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc1.Checked Then
            txtPrzepracowałMiesiąc1.ForeColor = Color.Red
            txtMacierzyński1.ForeColor = Color.Red
            txtChoroba1.ForeColor = Color.Red
            txtOpieka1.ForeColor = Color.Red
            txtBezpłatny1.ForeColor = Color.Red
            txtNieusprawiedliwiona1.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Month 2 counterpart of txtPrzepracowałMiesiąc1_TextChanged, using only controls suffixed 2.
    ''' A valid entry resets month 2's five absence boxes to 0. The half-month rule then ticks or
    ''' unticks chbMiesiąc2, and the sum check paints month 2's boxes.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc2_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc2.TextChanged
        Dim PrzepracowałDni As Integer, ZobowiązanyDni As Integer, ChorobaDni As Integer, MacierzyńskiDni As Integer, OpiekaDni As Integer, BezpłatnyDni As Integer, NieusprawiedliwionaDni As Integer
        Dim Kolor As Color
        If txtPrzepracowałMiesiąc2.Text = "" Then
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc2.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtPrzepracowałMiesiąc2.Text = ""
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc2.Text, PrzepracowałDni)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, ZobowiązanyDni)
            If PrzepracowałDni < ZobowiązanyDni Then
                txtChoroba2.Text = 0
                txtMacierzyński2.Text = "0"
                txtBezpłatny2.Text = "0"
                txtOpieka2.Text = "0"
                txtNieusprawiedliwiona2.Text = "0"
            Else
                txtChoroba2.Text = "0"
                txtMacierzyński2.Text = "0"
                txtBezpłatny2.Text = "0"
                txtOpieka2.Text = "0"
                txtNieusprawiedliwiona2.Text = "0"
            End If
        End If
        ' A blank box counts as 0 worked days for the half-month rule below.
        If txtPrzepracowałMiesiąc2.Text = "" Then
            PrzepracowałDni = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc2.Text, PrzepracowałDni)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, ZobowiązanyDni)
        If txtNieusprawiedliwiona2.Text = "" Then
            NieusprawiedliwionaDni = 0
        Else : Integer.TryParse(txtNieusprawiedliwiona2.Text, NieusprawiedliwionaDni)
        End If
        ' For month 2, 22 required days give a limit of 11. With 9 worked, 2 unexcused days tick
        ' chbMiesiąc2, while 1 unexcused day unticks it.
        If PrzepracowałDni + NieusprawiedliwionaDni < ZobowiązanyDni / 2 Then
            chbMiesiąc2.Checked = False
        Else
            chbMiesiąc2.Checked = True
            chbMiesiąc2.Enabled = True
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, PrzepracowałDni)
        Integer.TryParse(txtChoroba2.Text, ChorobaDni)
        Integer.TryParse(txtMacierzyński2.Text, MacierzyńskiDni)
        Integer.TryParse(txtOpieka2.Text, OpiekaDni)
        Integer.TryParse(txtBezpłatny2.Text, BezpłatnyDni)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, NieusprawiedliwionaDni)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, ZobowiązanyDni)
        ' As for month 1, an unticked month is painted black even when its sum is off. Clearing
        ' lblKomunikatIlośćDni here also removes a message that month 1 may have set.
        If PrzepracowałDni + ChorobaDni + MacierzyńskiDni + OpiekaDni + BezpłatnyDni + NieusprawiedliwionaDni = ZobowiązanyDni OrElse chbMiesiąc2.Checked = False Then
            txtPrzepracowałMiesiąc2.ForeColor = Color.Black
            txtMacierzyński2.ForeColor = Color.Black
            txtChoroba2.ForeColor = Color.Black
            txtOpieka2.ForeColor = Color.Black
            txtBezpłatny2.ForeColor = Color.Black
            txtNieusprawiedliwiona2.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc2.Checked Then
            txtPrzepracowałMiesiąc2.ForeColor = Color.Red
            txtMacierzyński2.ForeColor = Color.Red
            txtChoroba2.ForeColor = Color.Red
            txtOpieka2.ForeColor = Color.Red
            txtBezpłatny2.ForeColor = Color.Red
            txtNieusprawiedliwiona2.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub

    ''' <summary>
    ''' Leaving month 2's worked-days box turns a blank entry into 0, which runs the month-2 reset.
    ''' It then warns about sickness, using lblMiesiąc2 as the month name.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc2_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc2.Leave
        If txtPrzepracowałMiesiąc2.Text = "" Then
            txtPrzepracowałMiesiąc2.Text = "0"
        End If
        ' The reset above sets txtChoroba2 to 0 whenever the box was blank. The warning therefore
        ' appears only when worked days were already entered and sickness was entered afterwards.
        If txtChoroba2.Text > 0 Then
            MsgBox("Za miesiąc " & lblMiesiąc2.Text & " zostały wykazane dni nieobecności spowodowane chorobą!" & vbNewLine & vbNewLine & _
                    " Jeżeli przerwa między nieobecnościami spowodowanymi chorobą w różnych miesiącach jest mniejsza niż trzy pełne miesiące kalendarzowe to podstawa wynagrodzenia chorobowego obecnej nieobecności będzie taka sama jak wyliczona i przyjęta dla poprzedniej choroby (od tej reguły istnieją jednak wyjątki!)." & vbNewLine & vbNewLine & _
                    "Obecnie można:" & vbNewLine & _
                    "1. kontynuować dalsze wyliczenia (np. w sytuacji konieczności przeliczenia wynagrodzenia w związku ze zmianą etatu," & vbNewLine & _
                    "2. zakończyć wyliczenia i przyjąć za podstawę wynagrodzenia chorobowego taką samą podstawę jak przy poprzedniej chorobie.", MsgBoxStyle.OkOnly)
        End If
    End Sub

End Class
