Partial Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSumaFaktyczneWynagrodzenie As System.Windows.Forms.Label
    Friend WithEvents lblSumaZmienneZasiłki As System.Windows.Forms.Label
    Friend WithEvents grbZmienneMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneZasiłekMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grbZmienneMiesiąc8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc12 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc12 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc5 As System.Windows.Forms.TextBox
End Class
