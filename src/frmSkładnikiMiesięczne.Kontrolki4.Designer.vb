Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents chbMiesiąc8 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc7 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc6 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc5 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc4 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc3 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc2 As System.Windows.Forms.CheckBox
    Friend WithEvents grbStałeMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeZasiłekMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc12 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc11 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStałeZasiłekMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtStałeWynagrodzenieMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc6 As System.Windows.Forms.GroupBox
End Class
