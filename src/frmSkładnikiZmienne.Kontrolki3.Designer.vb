Partial Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc3 As System.Windows.Forms.TextBox
End Class
