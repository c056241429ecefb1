Partial Public Class frmZobaczWyliczenieWynagrodzeniaZaBM
    Inherits System.Windows.Forms.Form

    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        ' Hide keeps this instance and all its label values. Load fires only before a form is
        ' first shown, so showing the same instance again does not reread the days or the hours.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Of the two labels set here, lblIlośćDniChoroby is also rewritten by WyliczenieWynagrodzeń on
    ''' each recalculation, while lblIlośćGodzinNieobecności gets its text only in this handler.
    ''' </summary>
    Private Sub frmZobaczWyliczenieWynagrodzeniaZaBM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Załadowanie ilości dni choroby
        lblIlośćDniChoroby.Text = frmKalkulatorWynagrodzeń.lblIlośćDniChoroby.Text.ToString

        'Załadowanie godzin nieobecności
        Dim dblGodzNieobecności As Double = 0
        ' Empty or non-numeric text in the hours box leaves 0, which shows as 0,00 under a comma
        ' culture.
        Double.TryParse(frmWynagrodzenieZaBM.txtLiczbaGodzNieobecności.Text.ToString, dblGodzNieobecności)
        ' Format with "0.00" writes no group separator, unlike the "n2" used for the column
        ' totals.
        lblIlośćGodzinNieobecności.Text = Format(dblGodzNieobecności, "0.00")

    End Sub

    ''' <summary>
    ''' Any change in rows 1 to 10 recomputes this column from scratch instead of adjusting by the
    ''' difference. The total therefore comes out the same whichever row changed and in whatever
    ''' order the rows were filled.
    ''' </summary>
    Private Sub lblPodstawaOpodatkowaniaX_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaOpodatkowania10.TextChanged, lblPodstawaOpodatkowania9.TextChanged, lblPodstawaOpodatkowania8.TextChanged, lblPodstawaOpodatkowania7.TextChanged, lblPodstawaOpodatkowania6.TextChanged, lblPodstawaOpodatkowania5.TextChanged, lblPodstawaOpodatkowania4.TextChanged, lblPodstawaOpodatkowania3.TextChanged, lblPodstawaOpodatkowania2.TextChanged, lblPodstawaOpodatkowania1.TextChanged
        ' The total is kept outside this method, so without this reset each change would add onto
        ' the previous total.
        dblSumaPodstawaOpodatkowania = 0
        ' Wiersz writes each row with "n2" under the same culture that TryParse uses here. The
        ' default parse style allows group separators, so a grouped amount such as 1 234,50 reads
        ' back in full.
        Dim dblPO1 As Double = 0
        ' TryParse reads the text under the current culture. Row text written with another
        ' culture's separators can be misread, or fail and count as zero.
        Double.TryParse(lblPodstawaOpodatkowania1.Text, dblPO1)
        ' Only positive values count. Text that fails to parse leaves 0, so an empty, non-numeric,
        ' zero or negative row adds nothing. Example: rows 100, empty, -20 and 50.5 give 150.50.
        If dblPO1 > 0 Then
            ' Assigning instead of adding gives the same result here because the total was just
            ' reset to 0.
            dblSumaPodstawaOpodatkowania = dblPO1
        End If

        ' Wiersz fills rows in order from 1 to 10. Each changed label fires this handler while
        ' later rows still hold the previous pass's values, so the total is complete only once the
        ' last changed row has been written.
        Dim dblPO2 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania2.Text, dblPO2)
        If dblPO2 > 0 Then
            ' The sum is kept as a raw Double: 0.1 plus 0.2 leaves 0.30000000000000004 in the
            ' field. The "n2" text shows 0.30, but the > 0 tests in frmWynagrodzenieZaBM see the
            ' raw value.
            dblSumaPodstawaOpodatkowania += dblPO2
        End If

        Dim dblPO3 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania3.Text, dblPO3)
        If dblPO3 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO3
        End If

        Dim dblPO4 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania4.Text, dblPO4)
        If dblPO4 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO4
        End If

        Dim dblPO5 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania5.Text, dblPO5)
        If dblPO5 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO5
        End If

        Dim dblPO6 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania6.Text, dblPO6)
        If dblPO6 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO6
        End If

        Dim dblPO7 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania7.Text, dblPO7)
        ' Row 7 arrives from Wiersz as 0,00 because its tax flag is off, so it adds nothing after
        ' a recalculation.
        If dblPO7 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO7
        End If

        Dim dblPO8 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania8.Text, dblPO8)
        ' Row 8 is tax-only, so it is the one row counted here but not in the two contribution
        ' totals.
        If dblPO8 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO8
        End If

        Dim dblPO9 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania9.Text, dblPO9)
        If dblPO9 > 0 Then
            dblSumaPodstawaOpodatkowania += dblPO9
        End If

        Dim dblPO10 As Double = 0
        Double.TryParse(lblPodstawaOpodatkowania10.Text, dblPO10)
        If dblPO10 > 0 Then
            ' dblSumaPodstawaOpodatkowania is read by the save button of frmWynagrodzenieZaBM,
            ' where a positive value here enables the summary button on the main window.
            dblSumaPodstawaOpodatkowania += dblPO10
        End If

        ' "n2" gives group separators and two decimals under the current culture. For example,
        ' 1234.5 shows as 1,234.50 in English or 1 234,50 in Polish.
        lblPodstawaOpodatkowania11.Text = dblSumaPodstawaOpodatkowania.ToString("n2")
    End Sub



    ''' <summary>
    ''' Totals the health contribution base by the same rule as the tax base: rows 1 to 10, positive
    ''' parsed values only, with the result written to row 11.
    ''' </summary>
    Private Sub lblPodstawaZdrowotnychX_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaZdrowotnych10.TextChanged, lblPodstawaZdrowotnych9.TextChanged, lblPodstawaZdrowotnych8.TextChanged, lblPodstawaZdrowotnych7.TextChanged, lblPodstawaZdrowotnych6.TextChanged, lblPodstawaZdrowotnych5.TextChanged, lblPodstawaZdrowotnych4.TextChanged, lblPodstawaZdrowotnych3.TextChanged, lblPodstawaZdrowotnych2.TextChanged, lblPodstawaZdrowotnych1.TextChanged
        ' Wiersz writes the same contribution base to a row's health and social labels, so after a
        ' recalculation this total matches the social-base total.
        dblSumaPodstawaZdrowotnych = 0
        Dim dblPZ1 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych1.Text, dblPZ1)
        If dblPZ1 > 0 Then
            dblSumaPodstawaZdrowotnych = dblPZ1
        End If

        ' For row 2 at 3100 with 4 of 31 sick days, Wiersz writes 2 700,00 here and in the social
        ' column, while the tax column keeps 3 100,00.
        Dim dblPZ2 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych2.Text, dblPZ2)
        If dblPZ2 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ2
        End If

        Dim dblPZ3 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych3.Text, dblPZ3)
        If dblPZ3 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ3
        End If

        Dim dblPZ4 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych4.Text, dblPZ4)
        If dblPZ4 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ4
        End If

        Dim dblPZ5 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych5.Text, dblPZ5)
        If dblPZ5 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ5
        End If

        Dim dblPZ6 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych6.Text, dblPZ6)
        If dblPZ6 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ6
        End If

        Dim dblPZ7 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych7.Text, dblPZ7)
        If dblPZ7 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ7
        End If

        Dim dblPZ8 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych8.Text, dblPZ8)
        ' Row 8 arrives as 0,00 because Wiersz builds it with the contribution flag off.
        If dblPZ8 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ8
        End If

        Dim dblPZ9 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych9.Text, dblPZ9)
        If dblPZ9 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ9
        End If

        Dim dblPZ10 As Double = 0
        Double.TryParse(lblPodstawaZdrowotnych10.Text, dblPZ10)
        If dblPZ10 > 0 Then
            dblSumaPodstawaZdrowotnych += dblPZ10
        End If

        ' This total is not among the three sums that the save button of frmWynagrodzenieZaBM
        ' tests.
        lblPodstawaZdrowotnych11.Text = dblSumaPodstawaZdrowotnych.ToString("n2")
    End Sub

    ''' <summary>
    ''' Totals the social contribution base by the same rule as the tax base: rows 1 to 10, positive
    ''' parsed values only, with the result written to row 11.
    ''' </summary>
    Private Sub lblPodstawaSpołecznychX_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaSpołecznych10.TextChanged, lblPodstawaSpołecznych9.TextChanged, lblPodstawaSpołecznych8.TextChanged, lblPodstawaSpołecznych7.TextChanged, lblPodstawaSpołecznych6.TextChanged, lblPodstawaSpołecznych5.TextChanged, lblPodstawaSpołecznych4.TextChanged, lblPodstawaSpołecznych3.TextChanged, lblPodstawaSpołecznych2.TextChanged, lblPodstawaSpołecznych1.TextChanged
        ' dblSumaPodstawaSpołecznych is one of the three totals tested by the save button of
        ' frmWynagrodzenieZaBM, so a positive social base alone switches the main button to edit
        ' mode.
        dblSumaPodstawaSpołecznych = 0
        Dim dblPS1 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych1.Text, dblPS1)
        If dblPS1 > 0 Then
            dblSumaPodstawaSpołecznych = dblPS1
        End If

        Dim dblPS2 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych2.Text, dblPS2)
        If dblPS2 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS2
        End If

        Dim dblPS3 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych3.Text, dblPS3)
        If dblPS3 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS3
        End If

        Dim dblPS4 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych4.Text, dblPS4)
        If dblPS4 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS4
        End If

        Dim dblPS5 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych5.Text, dblPS5)
        If dblPS5 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS5
        End If

        Dim dblPS6 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych6.Text, dblPS6)
        If dblPS6 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS6
        End If

        Dim dblPS7 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych7.Text, dblPS7)
        If dblPS7 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS7
        End If

        Dim dblPS8 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych8.Text, dblPS8)
        If dblPS8 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS8
        End If

        Dim dblPS9 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych9.Text, dblPS9)
        If dblPS9 > 0 Then
            ' Row 9 has both flags on, so its amount appears alike in the social, health and tax
            ' columns.
            dblSumaPodstawaSpołecznych += dblPS9
        End If

        Dim dblPS10 As Double = 0
        Double.TryParse(lblPodstawaSpołecznych10.Text, dblPS10)
        If dblPS10 > 0 Then
            dblSumaPodstawaSpołecznych += dblPS10
        End If

        lblPodstawaSpołecznych11.Text = dblSumaPodstawaSpołecznych.ToString("n2")
    End Sub

    ''' <summary>
    ''' Totals pay after deductions by the same rule as the tax base. A row with a negative net
    ''' amount is left out of the total rather than subtracted.
    ''' </summary>
    Private Sub lblWynagrodzeniePoPotrąceniachX_TextChanged(sender As Object, e As EventArgs) Handles lblWynagrodzeniePoPotrąceniach10.TextChanged, lblWynagrodzeniePoPotrąceniach9.TextChanged, lblWynagrodzeniePoPotrąceniach8.TextChanged, lblWynagrodzeniePoPotrąceniach7.TextChanged, lblWynagrodzeniePoPotrąceniach6.TextChanged, lblWynagrodzeniePoPotrąceniach5.TextChanged, lblWynagrodzeniePoPotrąceniach4.TextChanged, lblWynagrodzeniePoPotrąceniach3.TextChanged, lblWynagrodzeniePoPotrąceniach2.TextChanged, lblWynagrodzeniePoPotrąceniach1.TextChanged
        ' This total includes rows 7 to 9, which WyliczenieWynagrodzeń leaves out of
        ' dblWynagrodzenie. With 2000 in row 1 and 300 in row 7, it shows 2 300,00 against 2
        ' 000,00 in lblWynagrodzenie.
        dblSumaWynagrodzeniePoPotrąceniach = 0
        Dim dblWP1 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach1.Text, dblWP1)
        If dblWP1 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach = dblWP1
        End If

        Dim dblWP2 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach2.Text, dblWP2)
        ' Wiersz clamps each row at 0 before writing it, so rows it fills are never negative and
        ' this test only skips zero or unparsable rows.
        If dblWP2 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP2
        End If

        Dim dblWP3 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach3.Text, dblWP3)
        If dblWP3 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP3
        End If

        Dim dblWP4 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach4.Text, dblWP4)
        If dblWP4 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP4
        End If

        Dim dblWP5 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach5.Text, dblWP5)
        If dblWP5 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP5
        End If

        Dim dblWP6 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach6.Text, dblWP6)
        If dblWP6 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP6
        End If

        Dim dblWP7 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach7.Text, dblWP7)
        If dblWP7 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP7
        End If

        Dim dblWP8 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach8.Text, dblWP8)
        If dblWP8 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP8
        End If

        Dim dblWP9 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach9.Text, dblWP9)
        If dblWP9 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP9
        End If

        Dim dblWP10 As Double = 0
        Double.TryParse(lblWynagrodzeniePoPotrąceniach10.Text, dblWP10)
        If dblWP10 > 0 Then
            dblSumaWynagrodzeniePoPotrąceniach += dblWP10
        End If

        lblWynagrodzeniePoPotrąceniach11.Text = dblSumaWynagrodzeniePoPotrąceniach.ToString("n2")
    End Sub

    ''' <summary>
    ''' Totals the lblPotrącenieNiezasiłkowe rows by the same rule as the tax base, with the result
    ''' written to lblPotrącenieNiezasiłkowe11.
    ''' </summary>
    Private Sub lblPotrącenieNiezasiłkoweX_TextChanged(sender As Object, e As EventArgs) Handles lblPotrącenieNiezasiłkowe10.TextChanged, lblPotrącenieNiezasiłkowe9.TextChanged, lblPotrącenieNiezasiłkowe8.TextChanged, lblPotrącenieNiezasiłkowe7.TextChanged, lblPotrącenieNiezasiłkowe6.TextChanged, lblPotrącenieNiezasiłkowe5.TextChanged, lblPotrącenieNiezasiłkowe4.TextChanged, lblPotrącenieNiezasiłkowe3.TextChanged, lblPotrącenieNiezasiłkowe2.TextChanged, lblPotrącenieNiezasiłkowe1.TextChanged
        ' Only rows 1 and 3 to 6 can carry a non-sick deduction, and Wiersz writes 0,00 for the
        ' rest. After a recalculation this total therefore shows the same two-decimal figure as
        ' lblPotrąceniaNiezasiłkowe, which rounds the same five parts after adding them.
        dblSumaPotrącenieNiezasiłkowe = 0
        Dim dblPN1 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe1.Text, dblPN1)
        If dblPN1 > 0 Then
            dblSumaPotrącenieNiezasiłkowe = dblPN1
        End If

        Dim dblPN2 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe2.Text, dblPN2)
        If dblPN2 > 0 Then
            ' Row 2 always arrives as 0,00 because Wiersz is given no deductions for it.
            dblSumaPotrącenieNiezasiłkowe += dblPN2
        End If

        Dim dblPN3 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe3.Text, dblPN3)
        If dblPN3 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN3
        End If

        Dim dblPN4 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe4.Text, dblPN4)
        If dblPN4 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN4
        End If

        Dim dblPN5 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe5.Text, dblPN5)
        If dblPN5 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN5
        End If

        Dim dblPN6 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe6.Text, dblPN6)
        If dblPN6 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN6
        End If

        Dim dblPN7 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe7.Text, dblPN7)
        If dblPN7 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN7
        End If

        Dim dblPN8 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe8.Text, dblPN8)
        If dblPN8 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN8
        End If

        Dim dblPN9 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe9.Text, dblPN9)
        If dblPN9 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN9
        End If

        Dim dblPN10 As Double = 0
        Double.TryParse(lblPotrącenieNiezasiłkowe10.Text, dblPN10)
        If dblPN10 > 0 Then
            dblSumaPotrącenieNiezasiłkowe += dblPN10
        End If

        lblPotrącenieNiezasiłkowe11.Text = dblSumaPotrącenieNiezasiłkowe.ToString("n2")
    End Sub

    ''' <summary>
    ''' Totals the lblPotrącenieZasiłowe rows into dblSumaPotrącenieZasiłkowe by the same rule as
    ''' the tax base, with the result shown in lblPotrącenieZasiłowe11.
    ''' </summary>
    Private Sub lblPotrącenieZasiłoweX_TextChanged(sender As Object, e As EventArgs) Handles lblPotrącenieZasiłowe10.TextChanged, lblPotrącenieZasiłowe9.TextChanged, lblPotrącenieZasiłowe8.TextChanged, lblPotrącenieZasiłowe7.TextChanged, lblPotrącenieZasiłowe6.TextChanged, lblPotrącenieZasiłowe5.TextChanged, lblPotrącenieZasiłowe4.TextChanged, lblPotrącenieZasiłowe3.TextChanged, lblPotrącenieZasiłowe2.TextChanged, lblPotrącenieZasiłowe1.TextChanged
        ' Wiersz passes a sick-leave deduction only for rows 1, 3 and 5. The other rows hold 0,00,
        ' so this total shows the same two-decimal figure as lblPotrąceniaZasiłkowe on
        ' frmWynagrodzenieZaBM.
        dblSumaPotrącenieZasiłkowe = 0
        ' Wiersz finds these labels by the prefix lblPotrącenieZasiłowe plus the row number, so
        ' renaming them breaks that lookup.
        Dim dblPZ1 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe1.Text, dblPZ1)
        If dblPZ1 > 0 Then
            dblSumaPotrącenieZasiłkowe = dblPZ1
        End If

        Dim dblPZ2 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe2.Text, dblPZ2)
        If dblPZ2 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ2
        End If

        Dim dblPZ3 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe3.Text, dblPZ3)
        If dblPZ3 > 0 Then
            ' With chbNiepotrącanePremiePotrącane ticked, row 3 adds nothing here because its
            ' sick-day count was set to 0.
            dblSumaPotrącenieZasiłkowe += dblPZ3
        End If

        Dim dblPZ4 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe4.Text, dblPZ4)
        If dblPZ4 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ4
        End If

        Dim dblPZ5 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe5.Text, dblPZ5)
        If dblPZ5 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ5
        End If

        Dim dblPZ6 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe6.Text, dblPZ6)
        If dblPZ6 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ6
        End If

        Dim dblPZ7 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe7.Text, dblPZ7)
        If dblPZ7 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ7
        End If

        Dim dblPZ8 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe8.Text, dblPZ8)
        If dblPZ8 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ8
        End If

        Dim dblPZ9 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe9.Text, dblPZ9)
        If dblPZ9 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ9
        End If

        Dim dblPZ10 As Double = 0
        Double.TryParse(lblPotrącenieZasiłowe10.Text, dblPZ10)
        If dblPZ10 > 0 Then
            dblSumaPotrącenieZasiłkowe += dblPZ10
        End If

        lblPotrącenieZasiłowe11.Text = dblSumaPotrącenieZasiłkowe.ToString("n2")
    End Sub

    ''' <summary>
    ''' Totals the value column by the same rule as the tax base, with the result shown in
    ''' lblWartość11.
    ''' </summary>
    Private Sub lblWartośćX_TextChanged(sender As Object, e As EventArgs) Handles lblWartość10.TextChanged, lblWartość9.TextChanged, lblWartość8.TextChanged, lblWartość7.TextChanged, lblWartość6.TextChanged, lblWartość5.TextChanged, lblWartość4.TextChanged, lblWartość3.TextChanged, lblWartość2.TextChanged, lblWartość1.TextChanged
        ' The value column holds each row's amount before deductions, including rows 7 to 9 and
        ' row 10. Its total is one of the three sums tested by the save button of
        ' frmWynagrodzenieZaBM.
        dblSumaWartości = 0

        Dim dblWrtP1 As Double = 0
        Double.TryParse(lblWartość1.Text, dblWrtP1)
        If dblWrtP1 > 0 Then
            dblSumaWartości = dblWrtP1
        End If

        ' A label raises TextChanged only when its text actually differs, so rewriting a row with
        ' its same value does not rerun this sum.
        Dim dblWrtP2 As Double = 0
        Double.TryParse(lblWartość2.Text, dblWrtP2)
        If dblWrtP2 > 0 Then
            dblSumaWartości += dblWrtP2
        End If

        Dim dblWrtP3 As Double = 0
        Double.TryParse(lblWartość3.Text, dblWrtP3)
        If dblWrtP3 > 0 Then
            dblSumaWartości += dblWrtP3
        End If

        Dim dblWrtP4 As Double = 0
        Double.TryParse(lblWartość4.Text, dblWrtP4)
        If dblWrtP4 > 0 Then
            dblSumaWartości += dblWrtP4
        End If

        Dim dblWrtP5 As Double = 0
        Double.TryParse(lblWartość5.Text, dblWrtP5)
        If dblWrtP5 > 0 Then
            dblSumaWartości += dblWrtP5
        End If

        Dim dblWrtP6 As Double = 0
        Double.TryParse(lblWartość6.Text, dblWrtP6)
        If dblWrtP6 > 0 Then
            dblSumaWartości += dblWrtP6
        End If

        Dim dblWrtP7 As Double = 0
        Double.TryParse(lblWartość7.Text, dblWrtP7)
        If dblWrtP7 > 0 Then
            dblSumaWartości += dblWrtP7
        End If

        Dim dblWrtP8 As Double = 0
        Double.TryParse(lblWartość8.Text, dblWrtP8)
        If dblWrtP8 > 0 Then
            dblSumaWartości += dblWrtP8
        End If

        Dim dblWrtP9 As Double = 0
        Double.TryParse(lblWartość9.Text, dblWrtP9)
        If dblWrtP9 > 0 Then
            dblSumaWartości += dblWrtP9
        End If

        Dim dblWrtP10 As Double = 0
        Double.TryParse(lblWartość10.Text, dblWrtP10)
        If dblWrtP10 > 0 Then
            ' For instance, row 1 at 3 000,00 and row 10 at 100,00, with the rest at 0,00, give 3
            ' 100,00.
            dblSumaWartości += dblWrtP10
        End If

        lblWartość11.Text = dblSumaWartości.ToString("n2")
    End Sub

    ''' <summary>
    ''' The row 11 labels are not in any row handler's Handles list, so writing a total never starts
    ''' another summation. Every change to a total arrives here instead.
    ''' </summary>
    Private Sub lblX11_TextChanged(sender As Object, e As EventArgs) Handles lblPotrącenieZasiłowe11.TextChanged, lblPotrącenieNiezasiłkowe11.TextChanged, lblPodstawaSpołecznych11.TextChanged, lblPodstawaZdrowotnych11.TextChanged, lblPodstawaOpodatkowania11.TextChanged, lblWynagrodzeniePoPotrąceniach11.TextChanged, lblWartość11.TextChanged

    End Sub
End Class
