''' <summary>
''' Closes the form when BtnZakończ is clicked; it has no other behaviour.
''' </summary>
Public Class frmOpis


    Private Sub BtnZakończ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub
End Class
