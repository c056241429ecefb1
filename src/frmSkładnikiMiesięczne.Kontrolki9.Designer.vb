Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaStałeZasiłekMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaStałeWynagrodzenieMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikatIlośćDni As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents chbUrlop1 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop12 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop11 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop10 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop9 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop8 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop7 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop6 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop5 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop4 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop3 As System.Windows.Forms.CheckBox
    Friend WithEvents chbUrlop2 As System.Windows.Forms.CheckBox
    Friend WithEvents btnWyzerujDane As System.Windows.Forms.Button
    Friend WithEvents btnObjaśnienia As System.Windows.Forms.Button
    Friend WithEvents btnWypełnijDni As System.Windows.Forms.Button
End Class
