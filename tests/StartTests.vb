''' <summary>
''' Checks a fresh run's main window: both job-share combos and the shared counters start at 1, the
''' limit tab is hidden, and showing the window raises no message box.
''' </summary>
Public Class StartTests
    Inherits TestOkien

    <Fact>
    Public Sub OknoGłówneUruchamiaSięZJednymEtatem()
        Ui.BezKomunikatów(
            Sub()
                Dim główne = Ui.Okna.frmKalkulatorWynagrodzeń
                główne.Show()
                Assert.Equal("1", główne.cmbEtatPierwsze.Text)
                Assert.Equal("1", główne.cmbEtatDrugie.Text)
                Assert.Equal(1, Deklaracje.intEtatUp)
                Assert.Equal(1, Deklaracje.intEtatDown)
                Assert.False(główne.tabTab.TabPages.Contains(główne.tabOgraniczenie))
                ' Mono draws nothing of a label whose text is taller than the label.
                For Each kwota In {główne.lblSumaSpolecznego, główne.lblZdrowotne, główne.lblZaliczka}
                    ' The label's name is the failure message, so a failing assertion names the
                    ' label that is too short.
                    Assert.True(kwota.Height >= kwota.Font.Height, kwota.Name)
                Next
            End Sub)
    End Sub
End Class
