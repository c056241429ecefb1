Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblZmienneZasiłekMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc1 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc1 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnWyzerujDane As System.Windows.Forms.Button
    Friend WithEvents btnWypełnijFaktyczne As System.Windows.Forms.Button
    Friend WithEvents btnWypełnijZmniejszane As System.Windows.Forms.Button

    ''' <summary>
    ''' Saving relies on the Crimson back colour set elsewhere as the only error marker; the amounts
    ''' are not recomputed here, so a box that was never marked passes.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        For Each GroupBox As Control In Me.Controls
            ' This is an exact type match, so a subclass of GroupBox placed on the form would be
            ' skipped.
            If GroupBox.GetType = GetType(GroupBox) Then
                For Each Control As Control In GroupBox.Controls
                    ' Only text boxes two levels below a top-level group box are examined; one
                    ' placed directly in the group box is not checked.
                    For Each Control2 As Control In Control.Controls
                        If Control2.GetType = GetType(TextBox) Then
                            Dim TwojaKontrolka As TextBox = CType(Control2, TextBox)

                            If TwojaKontrolka.BackColor = Color.Crimson Then
                                MsgBox("Wykryto niepoprawne dane!" & vbNewLine & vbNewLine & "W niektórych miesiącach stwierdzono, iż wprowadzona kwota ubezpieczeń społecznych za dany miesiąc jest większa od wprowadzonego wynagrodzenia lub zasiłku za ten miesiąc." & vbNewLine & vbNewLine & "Popraw dane w miesiącach oznaczonych czerwonym kolorem.", vbOKOnly, "Wyliczenie składników zmiennych")
                                ' The first marked box stops the save and leaves the window open
                                ' for correction.
                                Exit Sub
                            End If
                        End If
                    Next
                Next
            End If
        Next

        ' Hide rather than Close keeps the form and its entered values available after the window
        ' disappears.
        Me.Hide()
    End Sub

End Class
