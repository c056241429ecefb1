Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny3 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński3 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label

    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnObliczMiesiąc12 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc11 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc10 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc9 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc8 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc7 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc6 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc5 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc4 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc3 As System.Windows.Forms.Button
    Friend WithEvents btnObliczMiesiąc2 As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc1 As Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc1 As Label
    Friend WithEvents GroupBox32 As GroupBox
    Friend WithEvents Label111 As Label
    Friend WithEvents lblPodstawaSumaStałeZasiłekMiesiąc As Label
    Friend WithEvents lblPodstawaSumaStałeWynagrodzenieMiesiąc As Label
    Friend WithEvents GroupBox31 As GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc12 As Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc12 As Label
    Friend WithEvents GroupBox29 As GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc11 As Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc11 As Label
    Friend WithEvents GroupBox28 As GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc10 As Label
End Class
