<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmZobaczWyliczenieWynagrodzeniaZaBM
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaOpodatkowania11 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaZdrowotnych11 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaSpołecznych11 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPotrącenieNiezasiłkowe11 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe9 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe8 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe7 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe6 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe5 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe4 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe3 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe2 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPotrącenieZasiłowe11 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe9 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe8 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe7 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe6 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe5 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe4 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe3 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe2 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe1 As System.Windows.Forms.Label
    Friend WithEvents lblWartość11 As System.Windows.Forms.Label
    Friend WithEvents lblWartość9 As System.Windows.Forms.Label
    Friend WithEvents lblWartość8 As System.Windows.Forms.Label
    Friend WithEvents lblWartość7 As System.Windows.Forms.Label
    Friend WithEvents lblWartość6 As System.Windows.Forms.Label
    Friend WithEvents lblWartość5 As System.Windows.Forms.Label
    Friend WithEvents lblWartość4 As System.Windows.Forms.Label
    Friend WithEvents lblWartość3 As System.Windows.Forms.Label
    Friend WithEvents lblWartość2 As System.Windows.Forms.Label
    Friend WithEvents lblWartość1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWynagrodzeniePoPotrąceniach11 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach9 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach8 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach7 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach6 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach5 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach4 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach3 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach2 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach1 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćGodzinNieobecności As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDniChoroby As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach10 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania10 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe10 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych10 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych10 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe10 As System.Windows.Forms.Label
    Friend WithEvents lblWartość10 As System.Windows.Forms.Label
End Class
