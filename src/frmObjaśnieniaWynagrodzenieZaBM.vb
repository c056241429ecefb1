''' <summary>
''' Form that closes itself when its BtnZakończ button is clicked.
''' </summary>
Public Class frmObjaśnieniaWynagrodzenieZaBM

    Private Sub BtnZakończ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub
End Class
