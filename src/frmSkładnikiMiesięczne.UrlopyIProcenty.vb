Partial Public Class frmSkładnikiMiesięczne
    Inherits Form

    ''' <summary>
    ''' The Handles clause spells the button with a lower-case z. VB names ignore case, so it still
    ''' binds to btnNowoZatrudniony.
    ''' </summary>
    Private Sub btnNowoZatrudniony_Click(sender As Object, e As EventArgs) Handles btnNowozatrudniony.Click

        ' Opens the new-hire form modelessly through its VB default instance, so this form stays
        ' usable. Repeated clicks reuse that instance while it is open.
        frmPierwszyMiesiąc.Show()

    End Sub

    ''' <summary>
    ''' Raised on every change of Checked, whether made by the user or by code, and for both ticking
    ''' and unticking. Either way month 1 is recalculated below.
    ''' </summary>
    Private Sub chbUrlop1_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop1.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        ' Unticking only informs. Ticking shows a warning that the flag matters only when the
        ' month has both fixed pay and variable pay reduced for sickness, in which case the two
        ' are summed and treated as variable pay.
        If chbUrlop1.Checked = False Then

            ' MsgBox given only a prompt shows a single OK button, so the user cannot cancel the
            ' untick; the checkbox keeps its new state and the returned value is discarded.
            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            ' The literal spans several source lines, and VB keeps those line breaks inside the
            ' string, so each blank line here becomes an empty line between paragraphs in the
            ' message box.
            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        ' Runs only after the modal message above is closed. Pay is recalculated before benefit,
        ' first on this form and then on the variable-pay form. Every month handler keeps this
        ' order for its own month.
        WynagrodzenieMiesiąc1()
        ' The month is picked by which numbered method is called, not by an argument, so each copy
        ' of this handler has to name the methods of its own month.
        ZasiłekMiesiąc1()

        ' frmSkładnikiZmienne is reached through its VB default instance, so its month 1 figures
        ' are refreshed even when that form is not on screen. The first such call creates the
        ' instance.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc1()
        ' No Try block surrounds these four calls, so an exception in any one of them skips the
        ' calls after it and propagates out of this event handler.
        frmSkładnikiZmienne.ZasiłekMiesiąc1()

    End Sub

    ''' <summary>
    ''' Same behaviour as chbUrlop1_CheckedChanged, but touches only month 2 on both forms.
    ''' </summary>
    Private Sub chbUrlop2_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop2.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        ' Checked already holds the new state when CheckedChanged is raised, so False here means
        ' the box has just been unticked.
        If chbUrlop2.Checked = False Then

            ' The wording repeats the month 1 message exactly; each of the twelve handlers holds
            ' its own copy of both strings, so a change to the text has to be made twelve times.
            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            ' Shown on each tick, so ticking three months in a row brings up this warning three
            ' times, once before each month's recalculation.
            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        ' Only month 2 methods are called, so the figures of every other month on both forms stay
        ' as they were.
        WynagrodzenieMiesiąc2()
        ZasiłekMiesiąc2()

        ' frmSkładnikiZmienne here is the same default instance the other month handlers use, so
        ' all twelve handlers refresh one shared form object.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc2()
        frmSkładnikiZmienne.ZasiłekMiesiąc2()

    End Sub

    ''' <summary>
    ''' Same behaviour as chbUrlop1_CheckedChanged, but touches only month 3 on both forms.
    ''' </summary>
    Private Sub chbUrlop3_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop3.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        ' The If tests only for unticked; every other state falls to Else, which is the only
        ' branch that shows the long warning.
        If chbUrlop3.Checked = False Then

            ' Unticking any month shows this same short notice, so the message does not say which
            ' month changed.
            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        ' Like every handler here, this one runs both recalculations even when nothing besides the
        ' leave flag changed, so the month is recomputed in full each time.
        WynagrodzenieMiesiąc3()
        ZasiłekMiesiąc3()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc3()
        frmSkładnikiZmienne.ZasiłekMiesiąc3()

    End Sub

    ''' <summary>
    ''' Month 4 copy of chbUrlop1_CheckedChanged. The checkbox, both local methods and both
    ''' frmSkładnikiZmienne methods carry the number 4; a mismatched number would still compile and
    ''' would recalculate the wrong month.
    ''' </summary>
    Private Sub chbUrlop4_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop4.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop4.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            ' There is no flag to silence this warning, so code that ticks several leave boxes in
            ' turn would show it once per box.
            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc4()
        ZasiłekMiesiąc4()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc4()
        frmSkładnikiZmienne.ZasiłekMiesiąc4()

    End Sub

    ''' <summary>
    ''' Month 5 copy of the month 1 handler: message, then local pay and benefit, then the same pair
    ''' on frmSkładnikiZmienne.
    ''' </summary>
    Private Sub chbUrlop5_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop5.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop5.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc5()
        ZasiłekMiesiąc5()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc5()
        frmSkładnikiZmienne.ZasiłekMiesiąc5()

    End Sub

    ''' <summary>
    ''' Month 6 copy of the month 1 handler; besides the checkbox name, only the numbers in the four
    ''' calls differ.
    ''' </summary>
    Private Sub chbUrlop6_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop6.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop6.Checked = False Then

            ' The notice says wages will be recalculated, and the calls below run unconditionally,
            ' whether or not the month has any pay entered.
            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc6()
        ZasiłekMiesiąc6()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc6()
        frmSkładnikiZmienne.ZasiłekMiesiąc6()

    End Sub

    ''' <summary>
    ''' Month 7 copy of the month 1 handler. Because each month has its own handler, a tick on
    ''' chbUrlop7 never triggers recalculation of months 1 to 6 or 8 to 12.
    ''' </summary>
    Private Sub chbUrlop7_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop7.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        ' As in every leave handler, the message comes before any recalculation, so while it is
        ' open neither form has been updated for month 7.
        If chbUrlop7.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc7()
        ZasiłekMiesiąc7()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc7()
        frmSkładnikiZmienne.ZasiłekMiesiąc7()

    End Sub

    ''' <summary>
    ''' Month 8 copy of the month 1 handler, with the same two messages and the same four-call
    ''' order.
    ''' </summary>
    Private Sub chbUrlop8_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop8.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop8.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc8()
        ZasiłekMiesiąc8()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc8()
        frmSkładnikiZmienne.ZasiłekMiesiąc8()

    End Sub

    ''' <summary>
    ''' Month 9 copy of the month 1 handler, with the same messages and four-call order.
    ''' </summary>
    Private Sub chbUrlop9_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop9.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop9.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        ' Differs from the other months only in letter case. VB resolves Wynagrodzeniemiesiąc9 to
        ' the same method as WynagrodzenieMiesiąc9.
        Wynagrodzeniemiesiąc9()
        ZasiłekMiesiąc9()

        ' Here the variable-pay form's method is written in the usual case; only the local pay
        ' call above differs.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc9()
        frmSkładnikiZmienne.ZasiłekMiesiąc9()

    End Sub

    ''' <summary>
    ''' Month 10 copy of the month 1 handler; the checkbox and all four calls use the number 10.
    ''' </summary>
    Private Sub chbUrlop10_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop10.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop10.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc10()
        ZasiłekMiesiąc10()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc10()
        frmSkładnikiZmienne.ZasiłekMiesiąc10()

    End Sub

    ''' <summary>
    ''' Month 11 copy of the month 1 handler.
    ''' </summary>
    Private Sub chbUrlop11_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop11.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop11.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc11()
        ZasiłekMiesiąc11()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc11()
        frmSkładnikiZmienne.ZasiłekMiesiąc11()

    End Sub

    ''' <summary>
    ''' Month 12 copy of the month 1 handler, the highest month number in this file; each checkbox
    ''' from chbUrlop1 to chbUrlop12 has exactly one handler here.
    ''' </summary>
    Private Sub chbUrlop12_CheckedChanged(sender As Object, e As EventArgs) Handles chbUrlop12.CheckedChanged 'Zmiana urlopu wywołuje zmianę wynagrodzenia

        If chbUrlop12.Checked = False Then

            MsgBox("Funkcja urlopu wypoczynkowego została wyłączona. Wynagrodzenia zostaną ponownie przeliczone.")

        Else

            MsgBox("Zaznaczono, iż w tym miesiącu pracownik przebywał na urlopie wypoczynkowym.

Uwaga! Funkcję tę należy uaktywnić wyłącznie wtedy, kiedy pracownik osiąga w tym samym miesiącu zarówno wynagrodzenia stałe, jak i zmienne zmniejszane proporcjonalnie za dni nieobecności spowodowane chorobą. Program zsumuje wtedy wynagrodzenie stałe i zmienne i potraktuje sumę jako wynagrodzenie zmienne (odpowiednio je uzupełniając).

Jeżeli powyższe warunki nie są spełnione, np. pracownik osiąga wyłącznie wynagrodzeie stałe, to zaznaczanie urlopu wypoczynkowego nie ma żadnego wpływu na wyliczenie podstawy świadczeń chorobowych.")

        End If

        WynagrodzenieMiesiąc12()
        ZasiłekMiesiąc12()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc12()
        frmSkładnikiZmienne.ZasiłekMiesiąc12()

    End Sub

    ''' <summary>
    ''' One handler covers the percentage and all seven day-count boxes of month 1. The leave
    ''' checkbox has its own handler above. TextChanged fires on each keystroke, so both forms
    ''' recalculate on partial input, such as an empty box while a number is being retyped. The
    ''' called methods have to cope with that text.
    ''' </summary>
    Private Sub nmrProcentMiesiąc1_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc1.ValueChanged, txtPrzepracowałMiesiąc1.TextChanged, txtMiałPrzepracowaćMiesiąc1.TextChanged, txtNieusprawiedliwiona1.TextChanged, txtChoroba1.TextChanged, txtMacierzyński1.TextChanged, txtOpieka1.TextChanged, txtBezpłatny1.TextChanged

        ' Same order as the leave handlers: pay before benefit, this form before the variable-pay
        ' form.
        WynagrodzenieMiesiąc1()
        ' The handler runs once per change, so typing 21 into txtChoroba1 raises two events, one
        ' for the text 2 and one for 21, each running all four recalculations; deleting those two
        ' digits with Backspace fires twice more, the last time with an empty box.
        ZasiłekMiesiąc1()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc1()
        ' sender is never read, so the handler cannot tell which of the eight controls changed and
        ' recalculates the whole month every time.
        frmSkładnikiZmienne.ZasiłekMiesiąc1()

    End Sub

    ''' <summary>
    ''' Same pattern as month 1. Each month's handler calls only that month's methods, so editing
    ''' one month never recalculates another.
    ''' </summary>
    Private Sub nmrProcentMiesiąc2_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc2.ValueChanged, txtPrzepracowałMiesiąc2.TextChanged, txtMiałPrzepracowaćMiesiąc2.TextChanged, txtNieusprawiedliwiona2.TextChanged, txtChoroba2.TextChanged, txtMacierzyński2.TextChanged, txtOpieka2.TextChanged, txtBezpłatny2.TextChanged

        WynagrodzenieMiesiąc2()
        ZasiłekMiesiąc2()

        ' Changing a month 2 control also refreshes month 2 on the variable-pay form, keeping both
        ' forms in step for that month.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc2()
        frmSkładnikiZmienne.ZasiłekMiesiąc2()

    End Sub

    ''' <summary>
    ''' Handles lists eight controls for month 3; a control added to the month recalculates nothing
    ''' until it is appended to this list.
    ''' </summary>
    Private Sub nmrProcentMiesiąc3_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc3.ValueChanged, txtPrzepracowałMiesiąc3.TextChanged, txtMiałPrzepracowaćMiesiąc3.TextChanged, txtNieusprawiedliwiona3.TextChanged, txtChoroba3.TextChanged, txtMacierzyński3.TextChanged, txtOpieka3.TextChanged, txtBezpłatny3.TextChanged

        WynagrodzenieMiesiąc3()
        ZasiłekMiesiąc3()

        ' Month 3 on the variable-pay form is refreshed right after this form's month 3, within
        ' the same keystroke.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc3()
        frmSkładnikiZmienne.ZasiłekMiesiąc3()

    End Sub

    ''' <summary>
    ''' Month 4 copy of the month 1 input handler, covering the same eight kinds of control with the
    ''' number 4.
    ''' </summary>
    Private Sub nmrProcentMiesiąc4_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc4.ValueChanged, txtPrzepracowałMiesiąc4.TextChanged, txtMiałPrzepracowaćMiesiąc4.TextChanged, txtNieusprawiedliwiona4.TextChanged, txtChoroba4.TextChanged, txtMacierzyński4.TextChanged, txtOpieka4.TextChanged, txtBezpłatny4.TextChanged

        WynagrodzenieMiesiąc4()
        ZasiłekMiesiąc4()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc4()
        frmSkładnikiZmienne.ZasiłekMiesiąc4()

    End Sub

    ''' <summary>
    ''' Month 5 copy of the month 1 input handler. Setting a month 5 box from code, as
    ''' btnWypełnijDni_Click does, runs this handler just as typing does.
    ''' </summary>
    Private Sub nmrProcentMiesiąc5_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc5.ValueChanged, txtPrzepracowałMiesiąc5.TextChanged, txtMiałPrzepracowaćMiesiąc5.TextChanged, txtNieusprawiedliwiona5.TextChanged, txtChoroba5.TextChanged, txtMacierzyński5.TextChanged, txtOpieka5.TextChanged, txtBezpłatny5.TextChanged

        WynagrodzenieMiesiąc5()
        ZasiłekMiesiąc5()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc5()
        frmSkładnikiZmienne.ZasiłekMiesiąc5()

    End Sub

    ''' <summary>
    ''' Month 6 copy of the month 1 input handler.
    ''' </summary>
    Private Sub nmrProcentMiesiąc6_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc6.ValueChanged, txtPrzepracowałMiesiąc6.TextChanged, txtMiałPrzepracowaćMiesiąc6.TextChanged, txtNieusprawiedliwiona6.TextChanged, txtChoroba6.TextChanged, txtMacierzyński6.TextChanged, txtOpieka6.TextChanged, txtBezpłatny6.TextChanged

        WynagrodzenieMiesiąc6()
        ZasiłekMiesiąc6()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc6()
        frmSkładnikiZmienne.ZasiłekMiesiąc6()

    End Sub

    ''' <summary>
    ''' Month 7 copy of the month 1 input handler.
    ''' </summary>
    Private Sub nmrProcentMiesiąc7_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc7.ValueChanged, txtPrzepracowałMiesiąc7.TextChanged, txtMiałPrzepracowaćMiesiąc7.TextChanged, txtNieusprawiedliwiona7.TextChanged, txtChoroba7.TextChanged, txtMacierzyński7.TextChanged, txtOpieka7.TextChanged, txtBezpłatny7.TextChanged

        WynagrodzenieMiesiąc7()
        ZasiłekMiesiąc7()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc7()
        frmSkładnikiZmienne.ZasiłekMiesiąc7()

    End Sub

    ''' <summary>
    ''' Month 8 copy of the month 1 input handler; the percentage control raises ValueChanged rather
    ''' than TextChanged, and both go to this one handler.
    ''' </summary>
    Private Sub nmrProcentMiesiąc8_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc8.ValueChanged, txtPrzepracowałMiesiąc8.TextChanged, txtMiałPrzepracowaćMiesiąc8.TextChanged, txtNieusprawiedliwiona8.TextChanged, txtChoroba8.TextChanged, txtMacierzyński8.TextChanged, txtOpieka8.TextChanged, txtBezpłatny8.TextChanged

        WynagrodzenieMiesiąc8()
        ZasiłekMiesiąc8()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc8()
        frmSkładnikiZmienne.ZasiłekMiesiąc8()

    End Sub

    ''' <summary>
    ''' Month 9 copy of the month 1 input handler.
    ''' </summary>
    Private Sub nmrProcentMiesiąc9_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc9.ValueChanged, txtPrzepracowałMiesiąc9.TextChanged, txtMiałPrzepracowaćMiesiąc9.TextChanged, txtNieusprawiedliwiona9.TextChanged, txtChoroba9.TextChanged, txtMacierzyński9.TextChanged, txtOpieka9.TextChanged, txtBezpłatny9.TextChanged

        ' Same case-insensitive call as in chbUrlop9_CheckedChanged.
        Wynagrodzeniemiesiąc9()
        ZasiłekMiesiąc9()

        ' As in the leave handler for month 9, the other form's call keeps the usual case.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc9()
        frmSkładnikiZmienne.ZasiłekMiesiąc9()

    End Sub

    ''' <summary>
    ''' Month 10 copy of the month 1 input handler.
    ''' </summary>
    Private Sub nmrProcentMiesiąc10_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc10.ValueChanged, txtPrzepracowałMiesiąc10.TextChanged, txtMiałPrzepracowaćMiesiąc10.TextChanged, txtNieusprawiedliwiona10.TextChanged, txtChoroba10.TextChanged, txtMacierzyński10.TextChanged, txtOpieka10.TextChanged, txtBezpłatny10.TextChanged

        WynagrodzenieMiesiąc10()
        ZasiłekMiesiąc10()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc10()
        frmSkładnikiZmienne.ZasiłekMiesiąc10()

    End Sub

    ''' <summary>
    ''' Month 11 copy of the month 1 input handler.
    ''' </summary>
    Private Sub nmrProcentMiesiąc11_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc11.ValueChanged, txtPrzepracowałMiesiąc11.TextChanged, txtMiałPrzepracowaćMiesiąc11.TextChanged, txtNieusprawiedliwiona11.TextChanged, txtChoroba11.TextChanged, txtMacierzyński11.TextChanged, txtOpieka11.TextChanged, txtBezpłatny11.TextChanged

        WynagrodzenieMiesiąc11()
        ZasiłekMiesiąc11()

        frmSkładnikiZmienne.WynagrodzenieMiesiąc11()
        frmSkładnikiZmienne.ZasiłekMiesiąc11()

    End Sub

    ''' <summary>
    ''' Month 12 copy of the month 1 input handler, the last month wired to recalculation in this
    ''' file.
    ''' </summary>
    Private Sub nmrProcentMiesiąc12_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcentMiesiąc12.ValueChanged, txtPrzepracowałMiesiąc12.TextChanged, txtMiałPrzepracowaćMiesiąc12.TextChanged, txtNieusprawiedliwiona12.TextChanged, txtChoroba12.TextChanged, txtMacierzyński12.TextChanged, txtOpieka12.TextChanged, txtBezpłatny12.TextChanged

        WynagrodzenieMiesiąc12()
        ZasiłekMiesiąc12()

        ' As in every input handler, the variable-pay form is refreshed only for the month being
        ' edited, here month 12.
        frmSkładnikiZmienne.WynagrodzenieMiesiąc12()
        frmSkładnikiZmienne.ZasiłekMiesiąc12()

    End Sub

    ''' <summary>
    ''' Opens the explanations form modelessly through its default instance.
    ''' </summary>
    Private Sub btnObjaśnienia_Click(sender As Object, e As EventArgs) Handles btnObjaśnienia.Click

        ' Show on the default instance reuses the open explanations form; once the user closes it,
        ' the next click makes VB create a new instance.
        frmObjaśnieniaPodstawaŚwiadczeń.Show()

    End Sub

    ''' <summary>
    ''' Copies scheduled days into worked days for every month whose heading label is not blank.
    ''' Months with a blank label are left as they are.
    ''' </summary>
    Private Sub btnWypełnijDni_Click(sender As Object, e As EventArgs) Handles btnWypełnijDni.Click

        ' The month is filled only when its heading label has some text: an empty string skips it,
        ' while any other text, even a single space, lets the copy go ahead.
        If lblMiesiąc1.Text <> "" Then
            ' Assigning Text raises TextChanged on the worked-days box, which
            ' nmrProcentMiesiąc1_ValueChanged handles, so each copied month is recalculated on
            ' both forms. If the box already holds the same text, no event is raised and that
            ' month is not recalculated.
            txtPrzepracowałMiesiąc1.Text = txtMiałPrzepracowaćMiesiąc1.Text
        End If

        ' Each month is copied, and so recalculated through its event, before the next label is
        ' checked, so months update one after another from 1 to 12.
        If lblMiesiąc2.Text <> "" Then
            txtPrzepracowałMiesiąc2.Text = txtMiałPrzepracowaćMiesiąc2.Text
        End If

        If lblMiesiąc3.Text <> "" Then
            txtPrzepracowałMiesiąc3.Text = txtMiałPrzepracowaćMiesiąc3.Text
        End If

        If lblMiesiąc4.Text <> "" Then
            ' The scheduled-days text is copied as it stands, with no check that it is a number,
            ' so an empty scheduled box also empties the worked box.
            txtPrzepracowałMiesiąc4.Text = txtMiałPrzepracowaćMiesiąc4.Text
        End If

        If lblMiesiąc5.Text <> "" Then
            ' Copying month 5 raises nmrProcentMiesiąc5_ValueChanged, which refreshes month 5 on
            ' this form and on frmSkładnikiZmienne before month 6 is looked at.
            txtPrzepracowałMiesiąc5.Text = txtMiałPrzepracowaćMiesiąc5.Text
        End If

        If lblMiesiąc6.Text <> "" Then
            txtPrzepracowałMiesiąc6.Text = txtMiałPrzepracowaćMiesiąc6.Text
        End If

        If lblMiesiąc7.Text <> "" Then
            txtPrzepracowałMiesiąc7.Text = txtMiałPrzepracowaćMiesiąc7.Text
        End If

        If lblMiesiąc8.Text <> "" Then
            ' Months are independent: a blank label for month 8 does not stop months 9 to 12 from
            ' being filled.
            txtPrzepracowałMiesiąc8.Text = txtMiałPrzepracowaćMiesiąc8.Text
        End If

        If lblMiesiąc9.Text <> "" Then
            txtPrzepracowałMiesiąc9.Text = txtMiałPrzepracowaćMiesiąc9.Text
        End If

        If lblMiesiąc10.Text <> "" Then
            ' The worked-days box takes exactly the scheduled text; for example a scheduled value
            ' of 20 becomes a worked value of 20, whatever was typed there before.
            txtPrzepracowałMiesiąc10.Text = txtMiałPrzepracowaćMiesiąc10.Text
        End If

        If lblMiesiąc11.Text <> "" Then
            txtPrzepracowałMiesiąc11.Text = txtMiałPrzepracowaćMiesiąc11.Text
        End If

        If lblMiesiąc12.Text <> "" Then
            ' After month 12 the handler ends with no recalculation of its own; all updates come
            ' from the TextChanged events raised by these assignments.
            txtPrzepracowałMiesiąc12.Text = txtMiałPrzepracowaćMiesiąc12.Text
        End If

    End Sub

End Class
