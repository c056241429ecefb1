Partial Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtZmienneWynagrodzenieMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents grbZmienneMiesiąc2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZmienneFaktycznyZasiłekMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneFaktyczneWynagrodzenieMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents txtZmienneZasiłekMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZmienneWynagrodzenieMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents lblSumaFaktycznyZasiłek As System.Windows.Forms.Label
    Friend WithEvents lblSumaZmienneWynagrodzenia As System.Windows.Forms.Label
    Friend WithEvents btnPrzepisz As System.Windows.Forms.Button
    Friend WithEvents btnPrzepiszFaktyczne As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents lblSumaZmienneZasiłek As System.Windows.Forms.Label
    Friend WithEvents lblSumaZmienneWynagrodzenie As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc12 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc12 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc11 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc11 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc11 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc10 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc10 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc10 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZmienneZasiłekMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents lblZmienneWynagrodzenieMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents grbPodstawaMiesiąc5 As System.Windows.Forms.GroupBox
End Class
