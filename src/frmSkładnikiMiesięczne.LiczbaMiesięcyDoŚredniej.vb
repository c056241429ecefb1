' Partial form code that keeps the month choice and the per-month pay inputs in step with the form
' frmSkładnikiZmienne, which it reaches through that form's default instance. One handler serves
' all twelve month check boxes. It recounts the ticked months and shows the count. For each
' unticked month it clears and disables that month's input group and resets its basis labels on
' the other form. For each ticked month it re-enables the group. A second handler checks the month
' 1 fixed salary, fills an empty allowance box and calls SumaStałe, then recomputes the month 1
' basis label from the salary and a percentage, using the form-level fields dblWynagrodzenieBrutto
' and dblProcent.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Whichever box raised the event, the whole state is rebuilt from all twelve boxes, so the
    ''' result depends only on the current ticks and not on the order of clicks; the sender argument
    ''' is never read.
    ''' </summary>
    Private Sub chbMiesiącX_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiąc1.CheckedChanged, chbMiesiąc2.CheckedChanged, chbMiesiąc3.CheckedChanged, chbMiesiąc4.CheckedChanged, chbMiesiąc5.CheckedChanged, chbMiesiąc6.CheckedChanged, chbMiesiąc7.CheckedChanged, chbMiesiąc8.CheckedChanged, chbMiesiąc9.CheckedChanged, chbMiesiąc10.CheckedChanged, chbMiesiąc11.CheckedChanged, chbMiesiąc12.CheckedChanged

        Dim intIloscMiesiecy As Integer = 0 'Na chwilę obecną 0, za chwilę zmienna ta będzie zawierać ilość zaznaczonych CheckBox'ów, a co za tym idzie: miesięcy - na podstawie których będzie liczone wynagrodzenie chorobowe.

        ' Example: with months 1, 4 and 12 ticked the count is 3; with nothing ticked it is 0, and
        ' 0 is still shown.
        If chbMiesiąc1.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc2.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc3.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc4.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc5.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc6.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc7.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc8.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc9.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc10.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc11.Checked Then intIloscMiesiecy += 1
        If chbMiesiąc12.Checked Then intIloscMiesiecy += 1

        ' The Integer is turned into text by implicit conversion when it is assigned to Text.
        lblIlośćMiesięcyDoŚredniej.Text = intIloscMiesiecy

        ' An unticked month is wiped and locked on the other form. Only the direct children of
        ' each group box are visited, so controls nested inside a panel within the group are not
        ' reset. The check is for the exact type, so classes derived from TextBox or Label are
        ' skipped.
        If chbMiesiąc1.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc1.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc1.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    ' The literal "0,00" uses a decimal comma whatever the current culture is.
                    ' Setting Text raises TextChanged on that box whenever the text actually
                    ' changes.
                    CType(Elem, TextBox).Text = "0,00"
                    ' Color.Empty removes any custom back colour, so the box falls back to its
                    ' default or inherited colour.
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            ' The basis labels are in a separate group box. They are reset to "0,00", but that
            ' group's Enabled state is never changed here.
            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc1.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc1.Enabled = False
        Else
            ' Re-enabling does not bring back the cleared values; the boxes keep "0,00" until they
            ' are edited.
            frmSkładnikiZmienne.grbZmienneMiesiąc1.Enabled = True
        End If

        ' Months 2 to 12 repeat the same steps, each pairing chbMiesiącN with grbZmienneMiesiącN
        ' and grbPodstawaMiesiącN. A change to one block has to be copied to the other eleven to
        ' keep them alike.
        If chbMiesiąc2.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc2.Enabled = False

            For Each Elem As Control In frmsKładnikiZmienne.grbZmienneMiesiąc2.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc2.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc2.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc2.Enabled = True
        End If

        If chbMiesiąc3.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc3.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc3.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc3.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc3.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc3.Enabled = True
        End If

        If chbMiesiąc4.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc4.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc4.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc4.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc4.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc4.Enabled = True
        End If

        If chbMiesiąc5.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc5.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc5.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc5.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc5.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc5.Enabled = True
        End If

        If chbMiesiąc6.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc6.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc6.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc6.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc6.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc6.Enabled = True
        End If

        If chbMiesiąc7.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc7.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc7.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc7.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc7.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc7.Enabled = True
        End If

        If chbMiesiąc8.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc8.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc8.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc8.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc8.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc8.Enabled = True
        End If

        If chbMiesiąc9.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc9.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc9.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc9.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc9.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc9.Enabled = True
        End If

        If chbMiesiąc10.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc10.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc10.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc10.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc10.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc10.Enabled = True
        End If

        If chbMiesiąc11.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc11.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc11.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc11.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc11.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc11.Enabled = True
        End If

        ' This is the last block, month 12. After it every group on the other form matches the
        ' tick state of its box.
        If chbMiesiąc12.Checked = False Then
            frmSkładnikiZmienne.grbZmienneMiesiąc12.Enabled = False

            For Each Elem As Control In frmSkładnikiZmienne.grbZmienneMiesiąc12.Controls
                If Elem.GetType Is GetType(TextBox) Then
                    CType(Elem, TextBox).Text = "0,00"
                    CType(Elem, TextBox).BackColor = Drawing.Color.Empty
                End If
            Next

            For Each Elem As Control In frmSkładnikiZmienne.grbPodstawaMiesiąc12.Controls
                If Elem.GetType Is GetType(Label) Then CType(Elem, Label).Text = "0,00"
            Next

            frmSkładnikiZmienne.grbZmienneMiesiąc12.Enabled = False
        Else
            frmSkładnikiZmienne.grbZmienneMiesiąc12.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The month 1 salary is checked and corrected first. Only then are totals and the basis label
    ''' recomputed, so that CDbl further down only sees numeric text or an empty string.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc1.TextChanged
        ' Empty text is left as it is, so the user can clear the box while typing; further down it
        ' counts as 0.
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then
        ElseIf IsNumeric(txtStałeWynagrodzenieMiesiąc1.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc1.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text inside this same TextChanged handler raises the event again. The nested
            ' pass sees "0", which passes validation, and runs SumaStałe and the label update.
            ' Then the outer pass resumes and runs them a second time.
            txtStałeWynagrodzenieMiesiąc1.Text = "0"
        ElseIf CDbl(txtStałeWynagrodzenieMiesiąc1.Text) > 99999.99 Then
            MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
            ' This reset re-enters the handler the same way as the reset above, now with "0,00".
            txtStałeWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        ' An empty allowance box is given "0" before SumaStałe runs. Setting it raises that box's
        ' own TextChanged event.
        If txtStałeZasiłekMiesiąc1.Text = "" Then
            txtStałeZasiłekMiesiąc1.Text = "0"
        End If

        SumaStałe()

        ' CDbl("") would throw, so an empty salary box is mapped to 0 here.
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc1.Text)
        End If
        ' The numeric control's Decimal value is converted to Double so it can be combined with
        ' the salary, which is a Double.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc1.Value)

        ' The basis is the salary minus the given percentage of it, formatted with the current
        ' culture's decimal separator. Example: salary 5000 and percentage 20 give 5000 - (50 *
        ' 20) = 4000, shown as "4000,00" under a decimal-comma culture.
        lblPodstawaStałeWynagrodzenieMiesiąc1.Text = Format(dblWynagrodzenieBrutto - ((dblWynagrodzenieBrutto / 100) * dblProcent), "0.00")

    End Sub


End Class
