''' <summary>
''' Help window; its texts come from the form's resources, not from code.
''' </summary>
Public Class frmObjaśnieniaZmniejszeniaZasiłków

    Private Sub BtnZakończ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub
End Class
