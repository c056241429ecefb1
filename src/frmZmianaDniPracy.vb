''' <summary>
''' Lets the user override twelve monthly counts of days, which are held in the text boxes of the
''' default instance of frmSkładnikiMiesięczne. On Load, ZmianaDanych copies that form's month
''' labels and counts into this form, then enables only the boxes that hold a count other than "0"
''' for a named month. Each box's TextChanged handler rejects anything that is not a whole number of
''' 0 or more, and clears the box. Saving after confirmation writes all twelve values back to the
''' other form, while cancelling only resets this form's boxes to "0". Both buttons hide the form
''' rather than close it.
''' </summary>
Public Class frmZmianaDniPracy
    ''' <summary>
    ''' Shared output variable for Integer.TryParse in all twelve validators; its value is only read
    ''' inside the same check that fills it, so no handler depends on what another left behind.
    ''' </summary>
    Private intDni As Integer

    ''' <summary>
    ''' Needs a confirmation before anything reaches frmSkładnikiMiesięczne; the form is hidden
    ''' whether or not the user agrees.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click

        Dim Ans As MsgBoxResult = MsgBox("Czy na pewno chcesz zastąpić wartości domyślne własnymi?", MsgBoxStyle.YesNo, "Zmiana wartości domyślnych")

        ' Any answer other than No goes ahead; with a YesNo box that means only Yes.
        If Ans <> MsgBoxResult.No Then

            ' Empty boxes become "0" so frmSkładnikiMiesięczne never gets empty text. "0" passes
            ' the check, so the TextChanged raised here shows no message.
            If txtMiałPrzepracowaćMiesiąc1.Text = "" Then
                txtMiałPrzepracowaćMiesiąc1.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc2.Text = "" Then
                txtMiałPrzepracowaćMiesiąc2.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc3.Text = "" Then
                txtMiałPrzepracowaćMiesiąc3.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc4.Text = "" Then
                txtMiałPrzepracowaćMiesiąc4.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc5.Text = "" Then
                txtMiałPrzepracowaćMiesiąc5.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc6.Text = "" Then
                txtMiałPrzepracowaćMiesiąc6.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc7.Text = "" Then
                txtMiałPrzepracowaćMiesiąc7.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc8.Text = "" Then
                txtMiałPrzepracowaćMiesiąc8.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc9.Text = "" Then
                txtMiałPrzepracowaćMiesiąc9.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc10.Text = "" Then
                txtMiałPrzepracowaćMiesiąc10.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc11.Text = "" Then
                txtMiałPrzepracowaćMiesiąc11.Text = "0"
            End If
            If txtMiałPrzepracowaćMiesiąc12.Text = "" Then
                txtMiałPrzepracowaćMiesiąc12.Text = "0"
            End If

            ' Values go back month by month to the matching box, including months whose box was
            ' disabled, so a disabled box returns the text it was loaded with.
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = txtMiałPrzepracowaćMiesiąc1.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = txtMiałPrzepracowaćMiesiąc2.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = txtMiałPrzepracowaćMiesiąc3.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = txtMiałPrzepracowaćMiesiąc4.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = txtMiałPrzepracowaćMiesiąc5.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = txtMiałPrzepracowaćMiesiąc6.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = txtMiałPrzepracowaćMiesiąc7.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = txtMiałPrzepracowaćMiesiąc8.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = txtMiałPrzepracowaćMiesiąc9.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = txtMiałPrzepracowaćMiesiąc10.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = txtMiałPrzepracowaćMiesiąc11.Text
            frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = txtMiałPrzepracowaćMiesiąc12.Text

        End If

        ' Hiding keeps this instance alive; a later Show of the same instance does not raise Load
        ' again, so ZmianaDanych would not rerun by itself.
        Me.Hide()


    End Sub

    ''' <summary>
    ''' Load is the only place shown that calls ZmianaDanych, so the boxes reflect
    ''' frmSkładnikiMiesięczne as it was when this instance first loaded.
    ''' </summary>
    Private Sub frmZmianaDniPracy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ZmianaDanych()
    End Sub

    ''' <summary>
    ''' Copies the other form's state into this one and sets which boxes may be edited; it returns
    ''' no value and is used only for these side effects.
    ''' </summary>
    Function ZmianaDanych()

        ' Labels are copied before the counts because the enable checks below read both this
        ' form's label text and its count text.
        lblMiesiąc1.Text = frmSkładnikiMiesięczne.lblMiesiąc1.Text
        lblMiesiąc2.Text = frmSkładnikiMiesięczne.lblMiesiąc2.Text
        lblMiesiąc3.Text = frmSkładnikiMiesięczne.lblMiesiąc3.Text
        lblMiesiąc4.Text = frmSkładnikiMiesięczne.lblMiesiąc4.Text
        lblMiesiąc5.Text = frmSkładnikiMiesięczne.lblMiesiąc5.Text
        lblMiesiąc6.Text = frmSkładnikiMiesięczne.lblMiesiąc6.Text
        lblMiesiąc7.Text = frmSkładnikiMiesięczne.lblMiesiąc7.Text
        lblMiesiąc8.Text = frmSkładnikiMiesięczne.lblMiesiąc8.Text
        lblMiesiąc9.Text = frmSkładnikiMiesięczne.lblMiesiąc9.Text
        lblMiesiąc10.Text = frmSkładnikiMiesięczne.lblMiesiąc10.Text
        lblMiesiąc11.Text = frmSkładnikiMiesięczne.lblMiesiąc11.Text
        lblMiesiąc12.Text = frmSkładnikiMiesięczne.lblMiesiąc12.Text

        ' Each assignment raises the box's TextChanged, so a copied value such as "abc" or "-2"
        ' shows the error message and arrives here as an empty box.
        txtMiałPrzepracowaćMiesiąc1.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text
        txtMiałPrzepracowaćMiesiąc2.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text
        txtMiałPrzepracowaćMiesiąc3.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text
        txtMiałPrzepracowaćMiesiąc4.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text
        txtMiałPrzepracowaćMiesiąc5.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text
        txtMiałPrzepracowaćMiesiąc6.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text
        txtMiałPrzepracowaćMiesiąc7.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text
        txtMiałPrzepracowaćMiesiąc8.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text
        txtMiałPrzepracowaćMiesiąc9.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text
        txtMiałPrzepracowaćMiesiąc10.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text
        txtMiałPrzepracowaćMiesiąc11.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text
        txtMiałPrzepracowaćMiesiąc12.Text = frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text

        ' Uses string comparison, not a number: "21" with a non-empty label enables the box, "0"
        ' disables it, an empty label disables it, and "00" or an emptied box (after a rejected
        ' value) counts as not "0" and is enabled. And evaluates both sides, which is harmless
        ' here since neither side has a side effect.
        If txtMiałPrzepracowaćMiesiąc1.Text <> "0" And lblMiesiąc1.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc1.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc1.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc2.Text <> "0" And lblMiesiąc2.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc2.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc2.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc3.Text <> "0" And lblMiesiąc3.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc3.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc3.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc4.Text <> "0" And lblMiesiąc4.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc4.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc4.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc5.Text <> "0" And lblMiesiąc5.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc5.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc5.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc6.Text <> "0" And lblMiesiąc6.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc6.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc6.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc7.Text <> "0" And lblMiesiąc7.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc7.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc7.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc8.Text <> "0" And lblMiesiąc8.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc8.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc8.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc9.Text <> "0" And lblMiesiąc9.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc9.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc9.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc10.Text <> "0" And lblMiesiąc10.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc10.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc10.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc11.Text <> "0" And lblMiesiąc11.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc11.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc11.Enabled = False
        End If
        If txtMiałPrzepracowaćMiesiąc12.Text <> "0" And lblMiesiąc12.Text <> "" Then
            txtMiałPrzepracowaćMiesiąc12.Enabled = True
        Else
            txtMiałPrzepracowaćMiesiąc12.Enabled = False
        End If

    End Function

    ''' <summary>
    ''' The twelve TextChanged handlers are identical apart from the box they watch; each runs on
    ''' every keystroke and on every programmatic assignment to its box.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc1.TextChanged

        ' Without this exit, clearing the box (by the user, or by the reset two lines below) would
        ' fail TryParse and show the message a second time.
        If txtMiałPrzepracowaćMiesiąc1.Text = "" Then
            Exit Sub
        End If
        ' When the text is not a whole number or is below 0, the box is emptied, and a later save turns it into "0".
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc1.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing raises TextChanged again, which stops at the empty check above.
            txtMiałPrzepracowaćMiesiąc1.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same rule as month 1, applied to month 2's box; a thirteenth box would need its own copy of
    ''' this handler.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc2_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc2.TextChanged

        If txtMiałPrzepracowaćMiesiąc2.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc2.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc3_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc3.TextChanged

        If txtMiałPrzepracowaćMiesiąc3.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc3.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc4_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc4.TextChanged

        If txtMiałPrzepracowaćMiesiąc4.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc4.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc5_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc5.TextChanged

        If txtMiałPrzepracowaćMiesiąc5.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc5.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc6.TextChanged

        If txtMiałPrzepracowaćMiesiąc6.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc6.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc7.TextChanged

        If txtMiałPrzepracowaćMiesiąc7.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc7.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc8.TextChanged

        If txtMiałPrzepracowaćMiesiąc8.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc8.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc8.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc9.TextChanged

        If txtMiałPrzepracowaćMiesiąc9.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc9.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc9.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc10.TextChanged

        If txtMiałPrzepracowaćMiesiąc10.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc10.Text = ""
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc11_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc11.TextChanged

        If txtMiałPrzepracowaćMiesiąc11.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc11.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Last of the twelve validators, for month 12's box.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc12_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc12.TextChanged

        If txtMiałPrzepracowaćMiesiąc12.Text = "" Then
            Exit Sub
        End If
        If Not Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, intDni) OrElse intDni < 0 Then
            MsgBox("Wprowadzona ilość dni jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMiałPrzepracowaćMiesiąc12.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Resets only this form's boxes; frmSkładnikiMiesięczne is not touched, so the values it holds
    ''' stay as they were. The Enabled states set in ZmianaDanych are left unchanged.
    ''' </summary>
    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click

        ' Each "0" raises TextChanged, and "0" passes the check, so the reset shows no message.
        txtMiałPrzepracowaćMiesiąc1.Text = "0"
        txtMiałPrzepracowaćMiesiąc2.Text = "0"
        txtMiałPrzepracowaćMiesiąc3.Text = "0"
        txtMiałPrzepracowaćMiesiąc4.Text = "0"
        txtMiałPrzepracowaćMiesiąc5.Text = "0"
        txtMiałPrzepracowaćMiesiąc6.Text = "0"
        txtMiałPrzepracowaćMiesiąc7.Text = "0"
        txtMiałPrzepracowaćMiesiąc8.Text = "0"
        txtMiałPrzepracowaćMiesiąc9.Text = "0"
        txtMiałPrzepracowaćMiesiąc10.Text = "0"
        txtMiałPrzepracowaćMiesiąc11.Text = "0"
        txtMiałPrzepracowaćMiesiąc12.Text = "0"

        ' If this same instance is shown again, Load does not run, so the boxes still read "0"
        ' rather than the other form's values.
        Me.Hide()

    End Sub

End Class
