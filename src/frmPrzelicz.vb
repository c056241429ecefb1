''' <summary>
''' Rescales a quarterly amount to a full quarter when the form loads, reading the day counts and
''' the entered amount from the frmSkładnikiKwartalne default instance. Przelicz shows those inputs,
''' divides the amount by the days left in the quarter and multiplies by the quarter's days, leaving
''' the result in dblSkładnikKwartalny and lblSkładnikPrzeliczony.
''' </summary>
Public Class frmPrzelicz
    Public dblSkładnikKwartalny As Double
    Private Sub frmPrzelicz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Przelicz()
    End Sub
    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        ' Closing here leaves lblSkładnikPrzeliczony filled, whereas cancel clears it first.
        Me.Close()
    End Sub
    Public Function Przelicz()
        txtDniKwartału.Text = frmSkładnikiKwartalne.intIlośćDniKwartału.ToString("n0")
        Dim intDniKwartału As Integer
        Integer.TryParse(txtDniKwartału.Text, intDniKwartału)

        txtIlośćMiesięcy.Text = frmSkładnikiKwartalne.intIlośćMiesięcyPrzepracowanych.ToString("n0")

        lblSkładnikWprowadzony.Text = frmSkładnikiKwartalne.dblSkładnikKwartalny.ToString("n2")

        txtDniDoKońcaKwartału.Text = frmSkładnikiKwartalne.intDniDoKońcaKwartału.ToString("n0")

        Dim intDniDoKońcaKwartału As Integer
        Integer.TryParse(txtDniDoKońcaKwartału.Text, intDniDoKońcaKwartału)

        ' Reading the amount back from the n2-formatted label rounds it to two decimals before
        ' scaling.
        Double.TryParse(lblSkładnikWprowadzony.Text, dblSkładnikKwartalny)
        ' For example, 900 with 30 days left gives 30 per day, and the next step multiplies that
        ' by 90 quarter days to give 2700.
        Double.TryParse(dblSkładnikKwartalny / intDniDoKońcaKwartału, dblSkładnikKwartalny)

        Double.TryParse(dblSkładnikKwartalny * intDniKwartału, dblSkładnikKwartalny)
        lblSkładnikPrzeliczony.Text = dblSkładnikKwartalny.ToString("n2")
    End Function
    ''' <summary>
    ''' Clears the result, so the caller keeps the amount typed in. Disposing here, inside
    ''' ShowDialog, left the calling windows disabled under Mono.
    ''' </summary>
    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        lblSkładnikPrzeliczony.Text = ""
        Me.Close()
    End Sub
End Class
