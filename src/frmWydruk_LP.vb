''' <summary>
''' Shows the employee's payroll entry for the settlement period from the labels of the main window
''' and of the month's pay breakdown, and prints it through PrintDocument1.
''' </summary>
Public Class frmWydruk_LP

    'Wiersze wydruku i numer następnego wiersza do wydrukowania
    Private lstWiersze As List(Of String)
    ''' <summary>
    ''' The index survives between PrintPage calls, so the second and later pages continue from
    ''' where the previous page stopped. BeginPrint sets it back to 0, so each new print job starts
    ''' again from the first line.
    ''' </summary>
    Private intWiersz As Integer

    Private Sub btnZamknij_Click(sender As Object, e As EventArgs) Handles btnZamknij.Click
        Me.Close()
    End Sub

    Private Sub btnDrukuj_Click(sender As Object, e As EventArgs) Handles btnDrukuj.Click
        Try
            ' Print raises BeginPrint once and then PrintPage once per page, until a PrintPage
            ' handler leaves HasMorePages False.
            PrintDocument1.Print()
        Catch ex As Printing.InvalidPrinterException
            ' Only a missing or invalid printer is reported here, and then nothing is printed. Any
            ' other exception from the print handlers is not caught by this block.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Close disposes the form, so the next "Wydruk LP" creates a new default instance and the
    ''' figures are read again here.
    ''' </summary>
    Private Sub frmWydruk_LP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Okres rozliczeniowy i wymiar czasu pracy
        lblOkresRozliczeniowyMiesiąc.Text = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text
        lblOkresRozliczeniowyRok.Text = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text
        ' The fraction is built from the two combo texts as shown, so combos showing 1 and 2 give
        ' "1 / 2 etatu".
        lblWymiarCzasuPracy.Text = frmKalkulatorWynagrodzeń.cmbEtatPierwsze.Text & " / " & frmKalkulatorWynagrodzeń.cmbEtatDrugie.Text & " etatu"

        'Składniki LP: wiersze 1-10 i RAZEM (11) z wyliczenia wynagrodzenia za b. m., pod tymi samymi nazwami
        For Each kolumna As String In {"lblWartość", "lblPotrącenieZasiłowe", "lblPotrącenieNiezasiłkowe", "lblWynagrodzeniePoPotrąceniach", "lblPodstawaSpołecznych", "lblPodstawaZdrowotnych", "lblPodstawaOpodatkowania"}
            ' Seven column prefixes times row numbers 1–11 gives 77 labels, named like lblWartość1
            ' to lblWartość11. Each name must exist both in GroupBox2 here and on the breakdown
            ' form.
            For i As Integer = 1 To 11
                ' The target lookup uses only GroupBox2's direct children and gives Nothing for a
                ' missing name. Find with True also searches nested containers on the source form,
                ' and indexing (0) fails if no control has that name.
                GroupBox2.Controls(kolumna & i).Text = frmZobaczWyliczenieWynagrodzeniaZaBM.Controls.Find(kolumna & i, True)(0).Text
            Next
        Next
        ' The sickness-day and absence-hour counts come from the breakdown form, while the base
        ' pay on the next line comes from the main window.
        lblIlośćDniChoroby.Text = frmZobaczWyliczenieWynagrodzeniaZaBM.lblIlośćDniChoroby.Text
        lblIlośćGodzinNieobecności.Text = frmZobaczWyliczenieWynagrodzeniaZaBM.lblIlośćGodzinNieobecności.Text
        lblWynagrodzenieZasadnicze.Text = frmKalkulatorWynagrodzeń.lblWynagrodzenieZasadnicze.Text

        'Świadczenia chorobowe i ich dni
        lblWynagrodzenieChorobowe.Text = frmKalkulatorWynagrodzeń.lblWynagrodzenieChorobowe.Text
        lblDniWynagrodzeniaChorobowego80.Text = frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text
        lblDniWynagrodzeniaChorobowego100.Text = frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text
        lblZasiłekChorobowy.Text = frmKalkulatorWynagrodzeń.lblZasiłekChorobowy.Text
        lblDniZasiłkuChorobowego70.Text = frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text
        lblDniZasiłkuChorobowego80.Text = frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text
        lblDniZasiłkuChorobowego100.Text = frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text
        lblZasiłekOpiekuńczy.Text = frmKalkulatorWynagrodzeń.lblZasiłekOpiekuńczy.Text
        lblDniZasiłkuOpiekuńczego.Text = frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text

        'Pracownik: podstawy, składki, podatek, netto i do wypłaty
        lblPodstawaEmerytalnoRentowa.Text = frmKalkulatorWynagrodzeń.lblPodstawaEmerytalnoRentowa.Text
        lblEmerytalne.Text = frmKalkulatorWynagrodzeń.lblEmerytalne.Text
        lblRentowe.Text = frmKalkulatorWynagrodzeń.lblRentowe.Text
        lblPodstawaChorobowa.Text = frmKalkulatorWynagrodzeń.lblPodstawaChorobowa.Text
        lblChorobowe.Text = frmKalkulatorWynagrodzeń.lblChorobowe.Text
        lblSumaSpolecznego.Text = frmKalkulatorWynagrodzeń.lblSumaSpolecznego.Text
        lblPodstawaZdrowotnego.Text = frmKalkulatorWynagrodzeń.lblPodstawaZdrowotnego.Text
        lblZdrowotne.Text = frmKalkulatorWynagrodzeń.lblZdrowotne.Text
        lblKUP.Text = frmKalkulatorWynagrodzeń.lblKUP.Text
        lblDochód.Text = frmKalkulatorWynagrodzeń.lblDochód.Text
        lblPodatekDochodowy.Text = frmKalkulatorWynagrodzeń.lblPodatekDochodowy.Text
        lblZdrowotneOdliczane.Text = frmKalkulatorWynagrodzeń.lblZdrowotneOdliczane.Text
        lblZaliczka.Text = frmKalkulatorWynagrodzeń.lblZaliczka.Text
        ' Net pay and the amount to be paid are read from text boxes on the main window, not from
        ' labels like the other figures.
        lblWynagrodzenieNetto.Text = frmKalkulatorWynagrodzeń.txtWynagrodzenieNetto.Text
        lblKwotaDoWypłaty.Text = frmKalkulatorWynagrodzeń.txtKwotaDoWypłaty.Text

        'Pracodawca: składki, fundusze i koszty razem
        lblPodstawaERPracodawcy.Text = frmKalkulatorWynagrodzeń.lblPodstawaERPracodawcy.Text
        lblEmerytalnePracod.Text = frmKalkulatorWynagrodzeń.lblEmerytalnePracod.Text
        lblRentowePracod.Text = frmKalkulatorWynagrodzeń.lblRentowePracod.Text
        lblPodstawaWypadkowego.Text = frmKalkulatorWynagrodzeń.lblPodstawaWypadkowego.Text
        ' The accident-insurance caption is copied as well as the amount, because the printout
        ' uses this label's text as the caption for that line.
        lblWypadkoweTekst.Text = frmKalkulatorWynagrodzeń.lblWypadkoweTekst.Text
        lblWypadkowe.Text = frmKalkulatorWynagrodzeń.lblWypadkowe.Text
        lblSumaSpołecznychPracod.Text = frmKalkulatorWynagrodzeń.lblSumaSpołecznychPracod.Text
        lblPodstawaFunduszy.Text = frmKalkulatorWynagrodzeń.lblPodstawaFunduszy.Text
        lblFunduszPracy.Text = frmKalkulatorWynagrodzeń.lblFunduszPracy.Text
        lblFGŚP.Text = frmKalkulatorWynagrodzeń.lblFGŚP.Text
        lblSumaFunduszy.Text = frmKalkulatorWynagrodzeń.lblSumaFunduszy.Text
        lblBruttoKoszty.Text = frmKalkulatorWynagrodzeń.lblBruttoKoszty.Text
        lblWynagrodzenieChoroboweKoszty.Text = frmKalkulatorWynagrodzeń.lblWynagrodzenieChoroboweKoszty.Text
        lblNarzutRazem.Text = frmKalkulatorWynagrodzeń.lblNarzutRazem.Text
        lblKosztyRazem.Text = frmKalkulatorWynagrodzeń.lblKosztyRazem.Text
    End Sub

    ''' <summary>
    ''' One printed line: the caption padded to 42 characters, then each amount right-aligned in 12,
    ''' for a monospaced font.
    ''' </summary>
    Private Function Wiersz(ByVal tekst As String, ByVal ParamArray kwoty() As String) As String
        ' PadRight never cuts text, so a caption longer than 42 characters pushes its amounts to
        ' the right. Example: "Brutto" with "1 234,56" gives "Brutto" plus 36 spaces, then 4
        ' spaces and the amount, 54 characters in all.
        Wiersz = tekst.PadRight(42)
        For Each kwota As String In kwoty
            Wiersz &= kwota.PadLeft(12)
        Next
    End Function

    'Wydruk: te same dane co w oknie, wiersz po wierszu
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' The list is rebuilt from the form's labels each time a print job starts. The printout
        ' therefore matches what the window shows at that moment.
        lstWiersze = New List(Of String)
        intWiersz = 0

        lstWiersze.Add(Label1.Text)
        lstWiersze.Add("")
        lstWiersze.Add(GroupBox1.Text & ": " & Label2.Text & " " & lblOkresRozliczeniowyMiesiąc.Text & "   " & Label3.Text & " " & lblOkresRozliczeniowyRok.Text & "   " & Label4.Text & " " & lblWymiarCzasuPracy.Text)
        lstWiersze.Add("")

        'Składniki LP w dwóch częściach, żeby zmieściły się na szerokość strony; Label12-Label21 to nazwy wierszy 1-10, Label22 "RAZEM:"
        lstWiersze.Add(Wiersz(GroupBox2.Text, "Wartość", "Potr. zas.", "Potr. niez.", "Po potrąc."))
        ' The first table is 42 + 4×12 = 90 characters wide. The second table, with three bases,
        ' is 78 characters wide. Both use the same row captions, Label12 to Label22.
        For i As Integer = 1 To 11
            lstWiersze.Add(Wiersz(GroupBox2.Controls("Label" & (11 + i)).Text, GroupBox2.Controls("lblWartość" & i).Text, GroupBox2.Controls("lblPotrącenieZasiłowe" & i).Text, GroupBox2.Controls("lblPotrącenieNiezasiłkowe" & i).Text, GroupBox2.Controls("lblWynagrodzeniePoPotrąceniach" & i).Text))
        Next
        lstWiersze.Add("")
        lstWiersze.Add(Wiersz(GroupBox2.Text & " - podstawy", "ub. społ.", "ub. zdrow.", "opodatk."))
        For i As Integer = 1 To 11
            lstWiersze.Add(Wiersz(GroupBox2.Controls("Label" & (11 + i)).Text, GroupBox2.Controls("lblPodstawaSpołecznych" & i).Text, GroupBox2.Controls("lblPodstawaZdrowotnych" & i).Text, GroupBox2.Controls("lblPodstawaOpodatkowania" & i).Text))
        Next
        ' This line is built without Wiersz, so its counts do not line up with the amount columns.
        lstWiersze.Add(Label23.Text & " " & lblIlośćDniChoroby.Text & "   " & Label24.Text & " " & lblIlośćGodzinNieobecności.Text)
        lstWiersze.Add(Wiersz(Label25.Text, lblWynagrodzenieZasadnicze.Text))
        lstWiersze.Add("")

        lstWiersze.Add(GroupBox3.Text)
        ' The day counts are appended after the amount column, so the sickness lines run past the
        ' 54 characters of a single-amount row.
        lstWiersze.Add(Wiersz(Label26.Text, lblWynagrodzenieChorobowe.Text) & "   " & Label27.Text & " " & lblDniWynagrodzeniaChorobowego80.Text & "   " & Label28.Text & " " & lblDniWynagrodzeniaChorobowego100.Text)
        lstWiersze.Add(Wiersz(Label29.Text, lblZasiłekChorobowy.Text) & "   " & Label30.Text & " " & lblDniZasiłkuChorobowego70.Text & "   " & Label31.Text & " " & lblDniZasiłkuChorobowego80.Text & "   " & Label32.Text & " " & lblDniZasiłkuChorobowego100.Text)
        lstWiersze.Add(Wiersz(Label33.Text, lblZasiłekOpiekuńczy.Text) & "   " & Label34.Text & " " & lblDniZasiłkuOpiekuńczego.Text)
        lstWiersze.Add("")

        lstWiersze.Add(GroupBox4.Text)
        lstWiersze.Add(Wiersz(Label35.Text, lblPodstawaEmerytalnoRentowa.Text))
        lstWiersze.Add(Wiersz(Label36.Text, lblEmerytalne.Text))
        lstWiersze.Add(Wiersz(Label37.Text, lblRentowe.Text))
        lstWiersze.Add(Wiersz(Label38.Text, lblPodstawaChorobowa.Text))
        lstWiersze.Add(Wiersz(Label39.Text, lblChorobowe.Text))
        lstWiersze.Add(Wiersz(Label40.Text, lblSumaSpolecznego.Text))
        lstWiersze.Add(Wiersz(Label41.Text, lblPodstawaZdrowotnego.Text))
        lstWiersze.Add(Wiersz(Label42.Text, lblZdrowotne.Text))
        lstWiersze.Add(Wiersz(Label43.Text, lblKUP.Text))
        lstWiersze.Add(Wiersz(Label44.Text, lblDochód.Text))
        lstWiersze.Add(Wiersz(Label45.Text, lblPodatekDochodowy.Text))
        lstWiersze.Add(Wiersz(Label46.Text, lblZdrowotneOdliczane.Text))
        lstWiersze.Add(Wiersz(Label47.Text, lblZaliczka.Text))
        lstWiersze.Add(Wiersz(Label48.Text, lblWynagrodzenieNetto.Text))
        lstWiersze.Add(Wiersz(Label49.Text, lblKwotaDoWypłaty.Text))
        lstWiersze.Add("")

        lstWiersze.Add(GroupBox5.Text)
        lstWiersze.Add(Wiersz(Label50.Text, lblPodstawaERPracodawcy.Text))
        lstWiersze.Add(Wiersz(Label51.Text, lblEmerytalnePracod.Text))
        lstWiersze.Add(Wiersz(Label52.Text, lblRentowePracod.Text))
        lstWiersze.Add(Wiersz(Label53.Text, lblPodstawaWypadkowego.Text))
        ' Here the caption comes from lblWypadkoweTekst, the text copied from the main window, and
        ' not from a fixed label on this form.
        lstWiersze.Add(Wiersz(lblWypadkoweTekst.Text, lblWypadkowe.Text))
        lstWiersze.Add(Wiersz(Label54.Text, lblSumaSpołecznychPracod.Text))
        lstWiersze.Add(Wiersz(Label55.Text, lblPodstawaFunduszy.Text))
        lstWiersze.Add(Wiersz(Label56.Text, lblFunduszPracy.Text))
        lstWiersze.Add(Wiersz(Label57.Text, lblFGŚP.Text))
        lstWiersze.Add(Wiersz(Label58.Text, lblSumaFunduszy.Text))
        lstWiersze.Add(Wiersz(Label59.Text, lblBruttoKoszty.Text))
        lstWiersze.Add(Wiersz(Label60.Text, lblWynagrodzenieChoroboweKoszty.Text))
        lstWiersze.Add(Wiersz(Label61.Text, lblNarzutRazem.Text))
        lstWiersze.Add(Wiersz(Label62.Text, lblKosztyRazem.Text))
    End Sub

    ''' <summary>
    ''' Draws as many lines as fit within the margins and asks for another page while lines remain.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A monospaced font is needed for the PadRight and PadLeft alignment to produce straight
        ' columns. The font is created for each page and disposed at the end of the handler.
        Dim czcionka As New Font(FontFamily.GenericMonospace, 8)
        ' GetHeight with the page's Graphics gives the line spacing in that Graphics' units, so y
        ' advances by exactly one line each time.
        Dim wysokość As Single = czcionka.GetHeight(e.Graphics)
        Dim y As Single = e.MarginBounds.Top

        ' A line is drawn only if its whole height fits above the bottom margin. Otherwise it
        ' waits for the next page, with intWiersz still pointing at it.
        Do While intWiersz < lstWiersze.Count And y + wysokość <= e.MarginBounds.Bottom
            e.Graphics.DrawString(lstWiersze(intWiersz), czcionka, Brushes.Black, e.MarginBounds.Left, y)
            y += wysokość
            intWiersz += 1
        Loop

        ' BeginPrint builds 69 lines. If a page holds 60 of them, page 1 draws indices 0–59 and
        ' leaves intWiersz at 60, so HasMorePages is True. Page 2 then draws indices 60–68 and
        ' ends the job.
        e.HasMorePages = intWiersz < lstWiersze.Count
        czcionka.Dispose()
    End Sub

End Class
