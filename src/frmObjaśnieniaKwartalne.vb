''' <summary>
''' Help window; its texts come from the form's resources.
''' </summary>
Public Class frmObjaśnieniaKwartalne

    Private Sub BtnZakończ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub
End Class
