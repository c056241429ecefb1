' Whenever either job-fraction combo box changes, this checks that the first box's index does not
' exceed the second's and resets equal nonzero indexes on both boxes to index 0.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    Private Sub cmbEtatDrugie_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbEtatDrugie.SelectedIndexChanged, cmbEtatPierwsze.SelectedIndexChanged
        ' Math.Max treats an unselected divisor (index -1) as 0, so any numerator picked before a
        ' divisor is rejected; for example, first 3 with second 2 also fails.
        If Me.cmbEtatPierwsze.SelectedIndex > Math.Max(Me.cmbEtatDrugie.SelectedIndex, 0) Then
            MsgBox("Wprowadzono błędny wymiar etatu. Program nie obsługuje wymiarów etatu większych niż 1/1." & vbNewLine & vbNewLine &
                   "Uwaga! Jeżeli chcesz wprowadzić część etatu, rozpocznij wprowadzanie od pola dzielnika etatu, np. 3/4 etatu zacznij wprowadzać od 4.")
            ' Each change re-raises this handler; index 0 passes both checks (an empty divisor counts as 0 above), so it stops there.
            Me.cmbEtatPierwsze.SelectedIndex = 0
        End If

        ' Equal indexes such as 4 and 4 reset both boxes, and the handler re-raised by each
        ' assignment then does nothing because 0 is not at least 1.
        If Me.cmbEtatPierwsze.SelectedIndex >= 1 And Me.cmbEtatPierwsze.SelectedIndex = Me.cmbEtatDrugie.SelectedIndex Then 'etat 1/1
            Me.cmbEtatPierwsze.SelectedIndex = 0
            Me.cmbEtatDrugie.SelectedIndex = 0
        End If

    End Sub

End Class
