' Keeps up to five consecutive absence periods within one month consistent on the form. Each
' period has three type radio buttons, From and To date pickers, a percent combo box and a cancel
' button. Checking a type in one period unlocks the next period's buttons, and leaving a period
' without a type unchecks, disables and resets every later one, so periods are filled in order.
' Date, type and percent changes all lead to that period's ZwolnienieN routine, which validates
' the period against period 1's month and the previous period's end, shows its day count and calls
' SumaDni. Setting a picker's Value raises its ValueChanged handler, so a shifted start re-runs
' the next period's validation and corrections ripple down the chain.
Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles all three of period 2's type buttons. It opens period 2 for editing, unlocks period
    ''' 3, blocks Wynagrodzenie after any Zasiłek and resets later periods that are left empty. It
    ''' then sets each cancel button to match and finally revalidates period 2.
    ''' </summary>
    Private Sub rdbWynagrodzenie2_Zasiłek2_Opiekuńczy2_Click(sender As Object, e As EventArgs) Handles rdbWynagrodzenie2.Click, rdbZasiłek2.Click, rdbOpiekuńczy2.Click
        dtpOd2.Enabled = True
        dtpDo2.Enabled = True
        cmbProcent2.Enabled = True

        ' An empty percent only gets a prompt here; cmbProcent2_TextChanged clears the prompt once
        ' a value is chosen.
        If cmbProcent2.Text = "" Then
            lblKomunikatProcent2.Text = "Wybierz procent!"
        End If

        ' Period 3 becomes selectable only once period 2 has a type. This must run before the
        ' Zasiłek rule below, which may disable rdbWynagrodzenie3 again.
        If rdbWynagrodzenie2.Checked = True Or rdbZasiłek2.Checked = True Or rdbOpiekuńczy2.Checked = True Then
            rdbWynagrodzenie3.Enabled = True
            rdbZasiłek3.Enabled = True
            rdbOpiekuńczy3.Enabled = True
        Else
            rdbWynagrodzenie3.Enabled = False
            rdbZasiłek3.Enabled = False
            rdbOpiekuńczy3.Enabled = False

        End If

        ' Once a Zasiłek type is checked in period 1 or 2, Wynagrodzenie is disabled and unchecked
        ' in every later period. For example, Zasiłek in period 2 leaves periods 3 to 5 with only
        ' Zasiłek or Opiekuńczy.
        If rdbZasiłek1.Checked = True Or rdbZasiłek2.Checked = True Then

            rdbWynagrodzenie3.Enabled = False
            rdbWynagrodzenie4.Enabled = False
            rdbWynagrodzenie5.Enabled = False

            rdbWynagrodzenie3.Checked = False
            rdbWynagrodzenie4.Checked = False
            rdbWynagrodzenie5.Checked = False

        Else
        End If

        ' The blocks below run from period 2 downward, so a period cleared by one block is seen as
        ' empty by the next block, which then resets the periods after it too.
        If rdbWynagrodzenie2.Checked = False And rdbZasiłek2.Checked = False And rdbOpiekuńczy2.Checked = False Then
            btnAnuluj2.Enabled = False

            ' Periods 3 to 5 are unchecked before their dates are reset below. The ValueChanged
            ' handlers fired by those resets then find no type selected and report zero days
            ' instead of validating leftover dates.
            rdbWynagrodzenie3.Checked = False
            rdbZasiłek3.Checked = False
            rdbOpiekuńczy3.Checked = False

            rdbWynagrodzenie3.Enabled = False
            rdbZasiłek3.Enabled = False
            rdbOpiekuńczy3.Enabled = False

            rdbWynagrodzenie4.Enabled = False
            rdbWynagrodzenie4.Checked = False

            rdbZasiłek4.Checked = False
            rdbOpiekuńczy4.Checked = False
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
            ' Resetting the pickers raises their ValueChanged handlers, which revalidate periods 2
            ' to 5 and show 0 days because their types are now unchecked.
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
        ' Evaluated after the period 2 block, so it also sees any unchecking done there. An empty
        ' period 3 disables its cancel button and clears periods 4 and 5.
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
        ' Period 5 has no successor, so only its cancel button follows its state.
        If rdbWynagrodzenie5.Checked = False And rdbZasiłek5.Checked = False And rdbOpiekuńczy5.Checked = False Then
            btnAnuluj5.Enabled = False

        Else
            btnAnuluj5.Enabled = True
        End If
        ' Runs after the cascade, so any pickers reset above have already been revalidated through
        ' their own handlers; this call may then push period 3's start past period 2.
        Zwolnienie2()
    End Sub
    ''' <summary>
    ''' Same pattern as the period 2 handler, shifted one period down. It opens period 3, unlocks
    ''' period 4, applies the Zasiłek rule over periods 1 to 3 and cascades resets into periods 4
    ''' and 5.
    ''' </summary>
    Private Sub rdbWynagrodzenie3_Zasiłek3_Opiekuńczy3_Click(sender As Object, e As EventArgs) Handles rdbWynagrodzenie3.Click, rdbZasiłek3.Click, rdbOpiekuńczy3.Click
        dtpOd3.Enabled = True
        dtpDo3.Enabled = True
        cmbProcent3.Enabled = True

        If cmbProcent3.Text = "" Then
            lblKomunikatProcent3.Text = "Wybierz procent!"
        End If

        If rdbWynagrodzenie3.Checked = True Or rdbZasiłek3.Checked = True Or rdbOpiekuńczy3.Checked = True Then
            rdbWynagrodzenie4.Enabled = True
            rdbZasiłek4.Enabled = True
            rdbOpiekuńczy4.Enabled = True
        Else
            rdbWynagrodzenie4.Enabled = False
            rdbZasiłek4.Enabled = False
            rdbOpiekuńczy4.Enabled = False

        End If

        ' Zasiłek in any of periods 1 to 3 blocks Wynagrodzenie for periods 4 and 5. It is placed
        ' after the unlock step so that it overrides that step.
        If rdbZasiłek1.Checked = True Or rdbZasiłek2.Checked = True Or rdbZasiłek3.Checked = True Then
            rdbWynagrodzenie4.Enabled = False
            rdbWynagrodzenie5.Enabled = False

            rdbWynagrodzenie4.Checked = False
            rdbWynagrodzenie5.Checked = False

        Else
        End If

        ' The reset branch runs only when none of period 3's buttons is checked; it clears both
        ' later periods before the block for period 4 runs.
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
        If rdbWynagrodzenie5.Checked = False And rdbZasiłek5.Checked = False And rdbOpiekuńczy5.Checked = False Then
            btnAnuluj5.Enabled = False

        Else
            btnAnuluj5.Enabled = True
        End If
        Zwolnienie3()
    End Sub
    ''' <summary>
    ''' Period 4 version of the same handler. Only period 5 lies below it, so the Zasiłek rule
    ''' covers periods 1 to 4 and the cascade clears only period 5.
    ''' </summary>
    Private Sub rdbWynagrodzenie4_Zasiłek4_Opiekuńczy4_Click(sender As Object, e As EventArgs) Handles rdbWynagrodzenie4.Click, rdbZasiłek4.Click, rdbOpiekuńczy4.Click
        dtpOd4.Enabled = True
        dtpDo4.Enabled = True
        cmbProcent4.Enabled = True

        If cmbProcent4.Text = "" Then
            lblKomunikatProcent4.Text = "Wybierz procent!"
        End If

        If rdbWynagrodzenie4.Checked = True Or rdbZasiłek4.Checked = True Or rdbOpiekuńczy4.Checked = True Then
            rdbWynagrodzenie5.Enabled = True
            rdbZasiłek5.Enabled = True
            rdbOpiekuńczy5.Enabled = True
        Else
            rdbWynagrodzenie5.Enabled = False
            rdbZasiłek5.Enabled = False
            rdbOpiekuńczy5.Enabled = False

        End If

        ' Any Zasiłek in periods 1 to 4 leaves period 5 without the Wynagrodzenie option.
        If rdbZasiłek1.Checked = True Or rdbZasiłek2.Checked = True Or rdbZasiłek3.Checked = True Or rdbZasiłek4.Checked = True Then
            rdbWynagrodzenie5.Enabled = False
            rdbWynagrodzenie5.Checked = False

        Else
        End If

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
        If rdbWynagrodzenie5.Checked = False And rdbZasiłek5.Checked = False And rdbOpiekuńczy5.Checked = False Then
            btnAnuluj5.Enabled = False

        Else
            btnAnuluj5.Enabled = True
        End If
        Zwolnienie4()
    End Sub
    ''' <summary>
    ''' Period 5 is last, so there is nothing to unlock or cascade. The handler opens its own
    ''' inputs, resets itself when none of its types is checked and revalidates through Zwolnienie5.
    ''' </summary>
    Private Sub rdbWynagrodzenie5_Zasiłek5_Opiekuńczy5_Click(sender As Object, e As EventArgs) Handles rdbWynagrodzenie5.Click, rdbZasiłek5.Click, rdbOpiekuńczy5.Click
        dtpOd5.Enabled = True
        dtpDo5.Enabled = True
        cmbProcent5.Enabled = True

        If cmbProcent5.Text = "" Then
            lblKomunikatProcent5.Text = "Wybierz procent!"
        End If

        If rdbWynagrodzenie5.Checked = False And rdbZasiłek5.Checked = False And rdbOpiekuńczy5.Checked = False Then
            btnAnuluj5.Enabled = False
            cmbProcent5.Text = ""
            lblKomunikatProcent5.Text = ""
            dtpDo5.Value = Today
            dtpOd5.Value = Today
        Else
            btnAnuluj5.Enabled = True
        End If

        Zwolnienie5()
    End Sub
    ''' <summary>
    ''' Handles both period 1 pickers. It keeps To on or after From and in From's month, then moves
    ''' any later period that lies outside that month to start the day after the previous period,
    ''' and finally revalidates period 1.
    ''' </summary>
    Private Sub dtpOdDo1_TextChanged(sender As Object, e As EventArgs) Handles dtpOd1.ValueChanged, dtpDo1.ValueChanged

        ' Assigning Value re-raises this handler, so the whole routine first runs nested with the
        ' corrected dates before this call continues.
        If dtpDo1.Value < dtpOd1.Value Then dtpDo1.Value = dtpOd1.Value
        'W przypadku zmiany miesiąca Dt.pickery Od i Do przyjmują ten sam datę.
        Dim m As Integer
        ' The month is read from the pickers' displayed text, which the VB Month function converts
        ' back to a date.
        m = Month(dtpOd1.Text)
        ' Example: From is moved to 28 February while To is still 3 March. To is set to 28
        ' February so that both dates fall in one month.
        If Month(dtpDo1.Text) <> m Then
            dtpDo1.Text = dtpOd1.Text
        End If
        ' Example: period 1 runs from 5 April to 10 April while period 2 still starts in March.
        ' Period 2 becomes 11 April to 11 April.
        If Month(dtpOd2.Text) <> m Then
            ' If period 1 ends on the last day of the month, the day after falls in the next
            ' month, so period 2 then fails its own month check. Each assignment raises that
            ' picker's ValueChanged handler, so the later periods are revalidated in turn
            ' before the next line runs.
            dtpOd2.Value = dtpDo1.Value.AddDays(1)
            dtpDo2.Value = dtpOd2.Value
        End If
        ' Periods 3 to 5 chain the same way. Each one starts the day after the previous period's
        ' end as it stands after the nested handlers above have run.
        If Month(dtpOd3.Text) <> m Then
            dtpOd3.Value = dtpDo2.Value.AddDays(1)
            dtpDo3.Value = dtpOd3.Value
        End If
        If Month(dtpOd4.Text) <> m Then
            dtpOd4.Value = dtpDo3.Value.AddDays(1)
            dtpDo4.Value = dtpOd4.Value

        End If
        If Month(dtpOd5.Text) <> m Then
            dtpOd5.Value = dtpDo4.Value.AddDays(1)
            dtpDo5.Value = dtpOd5.Value

        End If
        Zwolnienie1()

    End Sub
    Private Sub cmbProcent1_TextChanged(sender As Object, e As EventArgs) Handles cmbProcent1.TextChanged
        If cmbProcent1.Text = "" Then
            lblKomunikatProcent1.Text = "Wybierz procent!"
        Else
            lblKomunikatProcent1.Text = ""
        End If
        Zwolnienie1()
    End Sub

    ''' <summary>
    ''' Validates period 1 and shows its day count. It fails with a 0 count when To is in a
    ''' different month from From or when From's day is after To's. It also stores the year and
    ''' month in intRok and strMiesiąc. Every exit path calls SumaDni so that the total reflects the
    ''' new count.
    ''' </summary>
    Function Zwolnienie1()

        If rdbWynagrodzenie1.Checked = True Or rdbZasiłek1.Checked = True Or rdbOpiekuńczy1.Checked = True Then

            intRok = Year(dtpOd1.Text)
            strMiesiąc = Month(dtpOd1.Text)
            If strMiesiąc = Month(dtpDo1.Text) Then
                lblKomunikat1.Text = ""
            Else
                lblKomunikat1.Text = "Nieprawidłowy miesiąc!"
                lblIlośćDni1.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Only the day numbers are compared here; the month check above is what makes that
            ' comparison meaningful.
            If DateAndTime.Day(dtpOd1.Text) <= DateAndTime.Day(dtpDo1.Text) Then
                lblKomunikat1.Text = ""
            Else
                lblKomunikat1.Text = "Nieprawidłowy zakres dni!"
                lblIlośćDni1.Text = "0"
                SumaDni()
                Exit Function
            End If

            ' The count is inclusive: the 5th to the 12th gives 12 - 5 + 1 = 8 days, and a single
            ' day gives 1.
            intIlośćDni1 = DateAndTime.Day(dtpDo1.Text) - DateAndTime.Day(dtpOd1.Text) + 1
            lblIlośćDni1.Text = intIlośćDni1

            ' Keeps period 2 after period 1 by day number. If period 1 ends on the 12th and period
            ' 2 starts on the 10th, period 2 becomes the 13th to the 13th. This runs whether or
            ' not period 2 has a type, and the assignments raise period 2's handler.
            If DateAndTime.Day(dtpOd2.Text) <= DateAndTime.Day(dtpDo1.Text) Then
                dtpOd2.Value = dtpDo1.Value.AddDays(1)
                dtpDo2.Value = dtpOd2.Value
            End If

            SumaDni()
        Else
            ' With no type checked, period 1 counts as zero days and any earlier message is
            ' cleared.
            lblIlośćDni1.Text = "0"
            lblKomunikat1.Text = ""
            SumaDni()

        End If

    End Function
    ''' <summary>
    ''' Clamps To up to From before validating. The clamp assignment re-raises this handler, which
    ''' also calls Zwolnienie2.
    ''' </summary>
    Private Sub dtpOdDo2_TextChanged(sender As Object, e As EventArgs) Handles dtpOd2.ValueChanged, dtpDo2.ValueChanged
        If dtpDo2.Value < dtpOd2.Value Then dtpDo2.Value = dtpOd2.Value
        Zwolnienie2()
    End Sub
    Private Sub cmbProcent2_TextChanged(sender As Object, e As EventArgs) Handles cmbProcent2.TextChanged
        If cmbProcent2.Text = "" Then
            lblKomunikatProcent2.Text = "Wybierz procent!"
        Else
            lblKomunikatProcent2.Text = ""
        End If
        Zwolnienie2()
    End Sub
    ''' <summary>
    ''' Validates period 2 in three steps and stops at the first failure, showing its message and a
    ''' 0 count. Both dates must be in period 1's month, From must not be after To, and From's day
    ''' must come after period 1's To day. On success it shows the inclusive count, pushes period 3
    ''' past period 2 and calls SumaDni.
    ''' </summary>
    Function Zwolnienie2()

        If rdbWynagrodzenie2.Checked = True Or rdbZasiłek2.Checked = True Or rdbOpiekuńczy2.Checked = True Then

            ' The reference month comes from dtpOd1 rather than this period, which ties every
            ' period to period 1's month.
            strMiesiąc = Month(dtpOd1.Text)
            If strMiesiąc = Month(dtpDo2.Text) And strMiesiąc = Month(dtpOd2.Text) Then
                lblKomunikat2.Text = ""
            Else
                lblKomunikat2.Text = "Nieprawidłowy miesiąc!"
                lblIlośćDni2.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Compares full dates. When the call comes through dtpOdDo2_TextChanged, the clamp
            ' there has already made this check pass.
            If dtpOd2.Value <= dtpDo2.Value Then
                lblKomunikat2.Text = ""
            Else
                lblKomunikat2.Text = "Nieprawidłowy zakres dni!"
                lblIlośćDni2.Text = "0"
                SumaDni()
                Exit Function

            End If

            ' Overlap test by day number against period 1's end. If period 1 ends on the 12th, a
            ' period 2 start on the 12th fails and gives a 0 count. dtpDo1 is read whether or not
            ' period 1 has a type.
            If DateAndTime.Day(dtpOd2.Text) > DateAndTime.Day(dtpDo1.Text) Then
                lblKomunikat2.Text = ""
            Else
                lblKomunikat2.Text = "Okresy zwolnień pokrywają się!"
                lblIlośćDni2.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Same inclusive count as period 1: the 13th to the 20th gives 20 - 13 + 1 = 8 days.
            intIlośćDni2 = DateAndTime.Day(dtpDo2.Text) - DateAndTime.Day(dtpOd2.Text) + 1
            lblIlośćDni2.Text = intIlośćDni2

            'Aktualizacja dt.pickera od następnego zwolnienia
            If DateAndTime.Day(dtpOd3.Text) <= DateAndTime.Day(dtpDo2.Text) Then
                ' These assignments raise period 3's ValueChanged handler, so Zwolnienie3 runs and
                ' may in turn move period 4.
                dtpOd3.Value = dtpDo2.Value.AddDays(1)
                dtpDo3.Value = dtpOd3.Value
            End If
            SumaDni()

        Else
            ' An untyped period 2 shows 0 and has its message cleared, so SumaDni receives no
            ' stale count from it.
            lblIlośćDni2.Text = "0"
            lblKomunikat2.Text = ""
            SumaDni()

        End If
    End Function
    ''' <summary>
    ''' Period 3 counterpart of the period 2 picker handler: it clamps To to From, then validates.
    ''' </summary>
    Private Sub dtpOdDo3_TextChanged(sender As Object, e As EventArgs) Handles dtpDo3.ValueChanged, dtpOd3.ValueChanged
        If dtpDo3.Value < dtpOd3.Value Then dtpDo3.Value = dtpOd3.Value
        Zwolnienie3()
    End Sub
    Private Sub cmbProcent3_TextChanged(sender As Object, e As EventArgs) Handles cmbProcent3.TextChanged
        If cmbProcent3.Text = "" Then
            lblKomunikatProcent3.Text = "Wybierz procent!"
        Else
            lblKomunikatProcent3.Text = ""
        End If
        Zwolnienie3()
    End Sub
    ''' <summary>
    ''' Period 3 version of Zwolnienie2. It runs the same month, range and overlap checks, measures
    ''' overlap against period 2's To day and shifts period 4 afterward.
    ''' </summary>
    Function Zwolnienie3()
        If rdbWynagrodzenie3.Checked = True Or rdbZasiłek3.Checked = True Or rdbOpiekuńczy3.Checked = True Then
            strMiesiąc = Month(dtpOd1.Text)
            If strMiesiąc = Month(dtpDo3.Text) And strMiesiąc = Month(dtpOd3.Text) Then
                lblKomunikat3.Text = ""
            Else
                lblKomunikat3.Text = "Nieprawidłowy miesiąc!"
                lblIlośćDni3.Text = "0"
                SumaDni()
                Exit Function
            End If
            If dtpOd3.Value <= dtpDo3.Value Then
                lblKomunikat3.Text = ""
            Else
                lblKomunikat3.Text = "Nieprawidłowy zakres dni!"
                lblIlośćDni3.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Period 3 is compared with dtpDo2 even when period 2's dates were just reset to
            ' today. For example, if period 2 ends on the 20th, a period 3 start on the 20th or
            ' earlier is rejected.
            If DateAndTime.Day(dtpOd3.Text) > DateAndTime.Day(dtpDo2.Text) Then
                lblKomunikat3.Text = ""
            Else
                lblKomunikat3.Text = "Okresy zwolnień pokrywają się!"
                lblIlośćDni3.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Example: the 21st to the 25th gives 25 - 21 + 1 = 5 days.
            intIlośćDni3 = DateAndTime.Day(dtpDo3.Text) - DateAndTime.Day(dtpOd3.Text) + 1
            lblIlośćDni3.Text = intIlośćDni3

            'Aktualizacja dt.pickera od następnego zwolnienia
            If DateAndTime.Day(dtpOd4.Text) <= DateAndTime.Day(dtpDo3.Text) Then
                ' Raises period 4's picker handler, so Zwolnienie4 revalidates it with the new
                ' start.
                dtpOd4.Value = dtpDo3.Value.AddDays(1)
                dtpDo4.Value = dtpOd4.Value
            End If
            SumaDni()
        Else
            lblIlośćDni3.Text = "0"
            lblKomunikat3.Text = ""
            SumaDni()

        End If
    End Function
    ''' <summary>
    ''' Period 4 counterpart of the picker handler: it clamps To to From, then validates.
    ''' </summary>
    Private Sub dtpOdDo4_TextChanged(sender As Object, e As EventArgs) Handles dtpDo4.ValueChanged, dtpOd4.ValueChanged
        If dtpDo4.Value < dtpOd4.Value Then dtpDo4.Value = dtpOd4.Value
        Zwolnienie4()
    End Sub
    Private Sub cmbProcent4_TextChanged(sender As Object, e As EventArgs) Handles cmbProcent4.TextChanged
        If cmbProcent4.Text = "" Then
            lblKomunikatProcent4.Text = "Wybierz procent!"
        Else
            lblKomunikatProcent4.Text = ""
        End If
        Zwolnienie4()
    End Sub

    ''' <summary>
    ''' Period 4 version of Zwolnienie2. Overlap is measured against period 3's end, and any overlap
    ''' with period 5 is resolved by moving period 5's start.
    ''' </summary>
    Function Zwolnienie4()
        If rdbWynagrodzenie4.Checked = True Or rdbZasiłek4.Checked = True Or rdbOpiekuńczy4.Checked = True Then
            strMiesiąc = Month(dtpOd1.Text)
            If strMiesiąc = Month(dtpDo4.Text) And strMiesiąc = Month(dtpOd4.Text) Then
                lblKomunikat4.Text = ""
            Else
                lblKomunikat4.Text = "Nieprawidłowy miesiąc!"
                lblIlośćDni4.Text = "0"
                SumaDni()
                Exit Function
            End If
            If dtpOd4.Value <= dtpDo4.Value Then
                lblKomunikat4.Text = ""
            Else
                lblKomunikat4.Text = "Nieprawidłowy zakres dni!"
                lblIlośćDni4.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Period 4 must start on a later day than period 3 ends. If period 3 ends on the 25th,
            ' a period 4 start on the 25th fails.
            If DateAndTime.Day(dtpOd4.Text) > DateAndTime.Day(dtpDo3.Text) Then
                lblKomunikat4.Text = ""
            Else
                lblKomunikat4.Text = "Okresy zwolnień pokrywają się!"
                lblIlośćDni4.Text = "0"
                SumaDni()
                Exit Function
            End If
            ' Stored in intIlośćDni4 as well as shown in the label, following the same inclusive
            ' day count as the other periods.
            intIlośćDni4 = DateAndTime.Day(dtpDo4.Text) - DateAndTime.Day(dtpOd4.Text) + 1
            lblIlośćDni4.Text = intIlośćDni4
            'Aktualizacja dt.pickera od następnego zwolnienia
            If DateAndTime.Day(dtpOd5.Text) <= DateAndTime.Day(dtpDo4.Text) Then
                ' Raises period 5's picker handlers, which revalidate period 5 with the new dates.
                dtpOd5.Value = dtpDo4.Value.AddDays(1)
                dtpDo5.Value = dtpOd5.Value
            End If
            SumaDni()
        Else
            ' An untyped period 4 counts as zero days, and the total is refreshed through SumaDni.
            lblIlośćDni4.Text = "0"
            lblKomunikat4.Text = ""
            SumaDni()
        End If
    End Function


End Class
