''' <summary>
''' Form whose only behaviour is closing itself when BtnZakończ is clicked.
''' </summary>
Public Class frmObjaśnieniaPodstawaŚwiadczeń

    Private Sub BtnZakończ_Click(sender As System.Object, e As System.EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub
End Class
