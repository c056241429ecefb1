Partial Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc11 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc11 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc10 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc9 As System.Windows.Forms.GroupBox
End Class
