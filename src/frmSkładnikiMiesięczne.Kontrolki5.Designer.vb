Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtStałeZasiłekMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćMiesięcyDoŚredniej As System.Windows.Forms.Label
    Friend WithEvents lblSumaStałeZasiłki As System.Windows.Forms.Label
    Friend WithEvents lblSumaStałeWynagrodzenia As System.Windows.Forms.Label
    Friend WithEvents btnSkładnikiZmienne As System.Windows.Forms.Button
    Friend WithEvents btnNowozatrudniony As System.Windows.Forms.Button
    Friend WithEvents btnPrzepisz As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc12 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc11 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc10 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc9 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc8 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc7 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc6 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc5 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc4 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc2 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents nmrProcentMiesiąc12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc7 As System.Windows.Forms.NumericUpDown
End Class
