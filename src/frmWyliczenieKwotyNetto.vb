''' <summary>
''' Recalculates two chains of running totals from the lblWartość labels and shows them in the
''' matching lblPotrącenie labels. One handler redoes every output whenever any of the eleven listed
''' input labels changes. The first chain adds wartość1 and wartość2, then subtracts wartość4, 5 and
''' 6 in turn. The second starts from wartość10 and adds wartość7, 8, 9, 3 and the opiekuńczy value.
''' </summary>
Public Class frmWyliczenieKwotyNetto

    Private Sub btnZapiszZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZapiszZamknij.Click
        ' Hide keeps the form instance and its label values, so it can be shown again with the
        ' same figures.
        Me.Hide()
    End Sub

    Private Sub lblWartośćX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWartość1.TextChanged, lblWartość2.TextChanged, lblWartość3.TextChanged, lblWartość4.TextChanged, lblWartość5.TextChanged, lblWartość6.TextChanged, lblWartość7.TextChanged, lblWartość8.TextChanged, lblWartość9.TextChanged, lblWartość10.TextChanged, lblWartość11.TextChanged
        Dim wartość1, wartość2, wartość3, wartość7, wartość8, wartość9, wartość10 As Double
        Dim wartość4, wartość5, wartość6, zasiłekOpiekuńczy As Double
        ' A label that fails to parse, such as empty text or a number not valid in the current
        ' culture, leaves its value at 0, so the totals still compute.
        Double.TryParse(lblWartość1.Text, wartość1)
        lblPotrącenieZasiłowe1.Text = wartość1.ToString("n2")
        Double.TryParse(lblWartość2.Text, wartość2)
        lblPotrącenieZasiłowe2.Text = Convert.ToDouble(wartość1 + wartość2).ToString("n2") 'wynagrodzenie
        Double.TryParse(lblWartość4.Text, wartość4)
        lblPotrącenieZasiłowe4.Text = Convert.ToDouble(wartość1 + wartość2 - wartość4).ToString("n2")
        Double.TryParse(lblWartość5.Text, wartość5)
        lblPotrącenieZasiłowe5.Text = Convert.ToDouble(wartość1 + wartość2 - wartość4 - wartość5).ToString("n2")
        Double.TryParse(lblWartość6.Text, wartość6)
        ' Example: 3000 + 500 − 400 − 100 − 200 shows 2,800.00, since "n2" adds group separators
        ' and two decimals.
        lblPotrącenieZasiłowe6.Text = Convert.ToDouble(wartość1 + wartość2 - wartość4 - wartość5 - wartość6).ToString("n2")


        Double.TryParse(lblWartość10.Text, wartość10)
        lblPotrącenieZasiłowe10.Text = Convert.ToDouble(wartość1 + wartość2 - wartość4 - wartość5 - wartość6).ToString("n2")
        Double.TryParse(lblWartość7.Text, wartość7)
        ' From here the totals start at wartość10, not at the first chain's result.
        lblPotrącenieZasiłowe7.Text = Convert.ToDouble(wartość10 + wartość7).ToString("n2")
        Double.TryParse(lblWartość8.Text, wartość8)
        lblPotrącenieZasiłowe8.Text = Convert.ToDouble(wartość10 + wartość7 + wartość8).ToString("n2")
        Double.TryParse(lblWartość9.Text, wartość9)
        lblPotrącenieZasiłowe9.Text = Convert.ToDouble(wartość10 + wartość7 + wartość8 + wartość9).ToString("n2")
        Double.TryParse(lblWartość3.Text, wartość3)
        lblPotrącenieZasiłowe3.Text = Convert.ToDouble(wartość10 + wartość7 + wartość8 + wartość9 + wartość3).ToString("n2")
        Double.TryParse(lblWartośćOpiekuńczy.Text, zasiłekOpiekuńczy)
        lblPotrącenieOpiekuńczy.Text = Convert.ToDouble(wartość10 + wartość7 + wartość8 + wartość9 + wartość3 + zasiłekOpiekuńczy).ToString("n2")
        lblPotrącenieZasiłowe11.Text = Convert.ToDouble(wartość10 + wartość3 + zasiłekOpiekuńczy + wartość7 + wartość8 + wartość9).ToString("n2") 'do wypłaty
    End Sub


End Class
