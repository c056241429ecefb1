Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when any of the twelve monthly base labels changes, and re-reads all twelve each time,
    ''' so the total always reflects every label and not just the one that fired. Double.TryParse
    ''' uses the current culture and writes 0 when parsing fails, so a blank or unreadable label
    ''' counts as zero without any warning.
    ''' </summary>
    Private Sub lblZmienneZasiłekMiesiącX_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblZmienneZasiłekMiesiąc12.TextChanged, lblZmienneZasiłekMiesiąc11.TextChanged, lblZmienneZasiłekMiesiąc10.TextChanged, lblZmienneZasiłekMiesiąc9.TextChanged, lblZmienneZasiłekMiesiąc8.TextChanged, lblZmienneZasiłekMiesiąc7.TextChanged, lblZmienneZasiłekMiesiąc6.TextChanged, lblZmienneZasiłekMiesiąc5.TextChanged, lblZmienneZasiłekMiesiąc4.TextChanged, lblZmienneZasiłekMiesiąc3.TextChanged, lblZmienneZasiłekMiesiąc2.TextChanged, lblZmienneZasiłekMiesiąc1.TextChanged
        'Tworzy zmienną Podstawy zasiłków, która sumuje podstawy zasiłków chorobowych z poszczególnych miesięcy

        'Przeliczenie tekstu w labelu na wartość zmiennoprzecinkową
        Double.TryParse(lblZmienneZasiłekMiesiąc1.Text, dblZmiennePodstawaZasiłekMiesiąc1)
        Double.TryParse(lblZmienneZasiłekMiesiąc2.Text, dblZmiennePodstawaZasiłekMiesiąc2)
        Double.TryParse(lblZmienneZasiłekMiesiąc3.Text, dblZmiennePodstawaZasiłekMiesiąc3)
        Double.TryParse(lblZmienneZasiłekMiesiąc4.Text, dblZmiennePodstawaZasiłekMiesiąc4)
        Double.TryParse(lblZmienneZasiłekMiesiąc5.Text, dblZmiennePodstawaZasiłekMiesiąc5)
        Double.TryParse(lblZmienneZasiłekMiesiąc6.Text, dblZmiennePodstawaZasiłekMiesiąc6)
        Double.TryParse(lblZmienneZasiłekMiesiąc7.Text, dblZmiennePodstawaZasiłekMiesiąc7)
        Double.TryParse(lblZmienneZasiłekMiesiąc8.Text, dblZmiennePodstawaZasiłekMiesiąc8)
        Double.TryParse(lblZmienneZasiłekMiesiąc9.Text, dblZmiennePodstawaZasiłekMiesiąc9)
        Double.TryParse(lblZmienneZasiłekMiesiąc10.Text, dblZmiennePodstawaZasiłekMiesiąc10)
        Double.TryParse(lblZmienneZasiłekMiesiąc11.Text, dblZmiennePodstawaZasiłekMiesiąc11)
        Double.TryParse(lblZmienneZasiłekMiesiąc12.Text, dblZmiennePodstawaZasiłekMiesiąc12)

        ' The result is stored in a public field, so other code can read it without parsing the
        ' summary label. For example, with a comma-decimal culture, labels "1000,00", "500,50" and
        ' ten "0,00" give 1500.5.
        dblZmiennePodstawaZasiłków = dblZmiennePodstawaZasiłekMiesiąc1 + dblZmiennePodstawaZasiłekMiesiąc2 + dblZmiennePodstawaZasiłekMiesiąc3 + dblZmiennePodstawaZasiłekMiesiąc4 + dblZmiennePodstawaZasiłekMiesiąc5 + dblZmiennePodstawaZasiłekMiesiąc6 + dblZmiennePodstawaZasiłekMiesiąc7 + dblZmiennePodstawaZasiłekMiesiąc8 + dblZmiennePodstawaZasiłekMiesiąc9 + dblZmiennePodstawaZasiłekMiesiąc10 + dblZmiennePodstawaZasiłekMiesiąc11 + dblZmiennePodstawaZasiłekMiesiąc12
        'Wprowadzenie kwoty do labela z opisem w formacie liczby dwuznakowej po przecinku
        lblSumaZmienneZasiłek.Text = Format(Convert.ToDouble(dblZmiennePodstawaZasiłków), "0.00")

    End Sub

    ''' <summary>
    ''' Nothing is reset unless the user answers Yes.
    ''' </summary>
    Private Sub btnWyzerujDane_Click(sender As System.Object, e As System.EventArgs) Handles btnWyzerujDane.Click
        'Wyzerowanie aktualnie wprowadzonych kwot na formularzu dotyczącym wyliczeń statycznych
        Dim resultZerowanie = MsgBox("Uwaga! Wszystkie wprowadzone dane zostaną utracone a pola wyzerowane!" & vbCrLf & vbCrLf & "Czy na pewno chcesz kontynuować proces zerowania danych?", MsgBoxStyle.YesNo)

        If resultZerowanie = MsgBoxResult.Yes Then
            ' Only controls exactly one level below GroupBox2 are searched, meaning the children
            ' of its inner group boxes. A text box placed directly in GroupBox2, or nested deeper,
            ' is not reset. The loop variable is typed Object, so .Controls is resolved at run
            ' time.
            For Each GroupBox As Object In Me.GroupBox2.Controls
                For Each tb As Control In GroupBox.Controls
                    ' The exact type check skips any class derived from TextBox. "0,00" is the
                    ' same literal the two copy buttons compare against, so after a reset they
                    ' refuse to copy until a month 1 field is changed.
                    If tb.GetType Is GetType(TextBox) Then DirectCast(tb, TextBox).Text = "0,00"
                Next
            Next
            For Each GroupBox As Object In Me.GroupBox6.Controls
                For Each lbl As Control In GroupBox.Controls
                    ' Same one-level search and exact type check as above, so LinkLabel and other
                    ' Label subclasses keep their text.
                    If lbl.GetType Is GetType(Label) Then DirectCast(lbl, Label).Text = "0,00"
                Next
            Next
            ' These four totals are reset directly. lblSumaZmienneZasiłek is not in this list; in
            ' this file it changes only through the monthly label handler.
            lblSumaZmienneWynagrodzenia.Text = "0,00" : lblSumaZmienneZasiłki.Text = "0,00" : lblSumaFaktyczneWynagrodzenie.Text = "0,00" : lblSumaFaktycznyZasiłek.Text = "0,00"
        End If

        ' The box offers only Yes and No, so this Else runs only after Yes, just like the block
        ' above.
        If resultZerowanie = MsgBoxResult.No Then
        Else
            'Wyzerowanie aktualnie wprowadzonych kwot na formularzu dotyczącym wyliczeń "momentowych"
            Label111.Text = "Podstawa świadczeń chorobowych" & vbCrLf & "wynagrodzenia                    zasiłku"
        End If
    End Sub

    ''' <summary>
    ''' Copies month 1 into the ticked months 2 to 12 and overwrites whatever they already hold. The
    ''' copy is blocked only when both month 1 fields read exactly "0,00"; an empty field, "0" or
    ''' "0.00" passes and is copied as is.
    ''' </summary>
    Private Sub btnWypełnijZmniejszane_Click(sender As System.Object, e As System.EventArgs) Handles btnWypełnijZmniejszane.Click
        'Skopiowanie kwot składników zmieniennych pomniejszanych w kwotach procentowych - w kwotach procentowych

        If txtZmienneZasiłekMiesiąc1.Text = "0,00" And txtZmienneWynagrodzenieMiesiąc1.Text = "0,00" Then
            ' The message names the month using the text of lblMiesiąc1 on this form.
            MsgBox("Kopiowane kwoty nie zostały jeszcze wprowadzone!" & vbCrLf & "Wprowadź wartość wynagrodzenia dla składników zmiennych pomniejszanych proporcjonalnie w polu dla podstaw wynagrodzenia lub zasiłku chorobowego dla miesiąca: " & lblMiesiąc1.Text)
            ' Leaving here means no month is touched, not even the ones that are present.
            Exit Sub
        Else
            'Kopiowanie jeżeli okres b (drugi) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc2.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc2.Checked Then
                ' A month is filled only when the matching label on the default instance of
                ' frmSkładnikiMiesięczne has any text and its box there is ticked, that is the
                ' month counts in the average. Other months keep their fields unchanged.
                txtZmienneWynagrodzenieMiesiąc2.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc2.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres c (trzeci) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc3.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc3.Checked Then
                txtZmienneWynagrodzenieMiesiąc3.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc3.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres d (czwarty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc4.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc4.Checked Then
                txtZmienneWynagrodzenieMiesiąc4.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc4.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres e (piąty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc5.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc5.Checked Then
                txtZmienneWynagrodzenieMiesiąc5.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc5.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres f (szósty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc6.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc6.Checked Then
                txtZmienneWynagrodzenieMiesiąc6.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc6.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres g (siódmy) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc7.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc7.Checked Then
                txtZmienneWynagrodzenieMiesiąc7.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc7.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres h (ósmy) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc8.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc8.Checked Then
                txtZmienneWynagrodzenieMiesiąc8.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc8.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres i (dziewiąty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc9.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc9.Checked Then
                txtZmienneWynagrodzenieMiesiąc9.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc9.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres j (dziesiąty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc10.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc10.Checked Then
                txtZmienneWynagrodzenieMiesiąc10.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc10.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres k (jedenasty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc11.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc11.Checked Then
                txtZmienneWynagrodzenieMiesiąc11.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc11.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres l (dwunasty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc12.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc12.Checked Then
                txtZmienneWynagrodzenieMiesiąc12.Text = txtZmienneWynagrodzenieMiesiąc1.Text
                txtZmienneZasiłekMiesiąc12.Text = txtZmienneZasiłekMiesiąc1.Text
            Else
            End If
        End If

    End Sub

    ''' <summary>
    ''' Does the same as the copy for reduced components, but for the actual-amount fields. It
    ''' checks the same frmSkładnikiMiesięczne labels and ticks, so both buttons always fill the same
    ''' set of months.
    ''' </summary>
    Private Sub btnWypełnijFaktyczne_Click(sender As System.Object, e As System.EventArgs) Handles btnWypełnijFaktyczne.Click
        'Skopiowanie kwot składników zmieniennych przyjmowanych według kwoty faktycznej - w kwotach faktycznych

        If txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00" And txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00" Then
            ' Exiting after the message leaves every month unchanged.
            MsgBox("Kopiowane kwoty nie zostały jeszcze wprowadzone!" & vbCrLf & "Wprowadź wartość wynagrodzenia dla składników zmiennych przyjmowanych w kwocie faktycznej w polu dla podstaw wynagrodzenia lub zasiłku chorobowego dla miesiąca: " & lblMiesiąc1.Text)
            Exit Sub
        Else
            'Kopiowanie jeżeli okres b (drugi) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc2.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc2.Checked Then
                ' The text is copied as is, with no parsing, so an invalid month 1 entry is copied
                ' unchanged into every month filled.
                txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc2.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres c (trzeci) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc3.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc3.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc3.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres d (czwarty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc4.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc4.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc4.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres e (piąty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc5.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc5.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc5.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres f (szósty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc6.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc6.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc6.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres g (siódmy) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc7.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc7.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc7.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres h (ósmy) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc8.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc8.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc8.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres i (dziewiąty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc9.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc9.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc9.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres j (dziesiąty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc10.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc10.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc10.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres k (jedenasty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc11.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc11.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc11.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
            'Kopiowanie jeżeli okres l (dwunasty) występuje w tym roku
            If frmSkładnikiMiesięczne.lblMiesiąc12.Text <> "" And frmSkładnikiMiesięczne.chbMiesiąc12.Checked Then
                txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text
                txtZmienneFaktycznyZasiłekMiesiąc12.Text = txtZmienneFaktycznyZasiłekMiesiąc1.Text
            Else
            End If
        End If
    End Sub

End Class
