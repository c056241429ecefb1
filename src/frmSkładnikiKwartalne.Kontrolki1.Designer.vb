Partial Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrzepisz As System.Windows.Forms.Button
    Friend WithEvents lblSumaZasiłekUzupełniany As System.Windows.Forms.Label
    Friend WithEvents lblSumaWynagrodzenieUzupełniane As System.Windows.Forms.Label
    Friend WithEvents grbStałeMiesiąc4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekUzupełniane4 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzenieUzupełniane4 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekUzupełniane3 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzenieUzupełniane3 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekUzupełniane2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzenieUzupełniane2 As System.Windows.Forms.TextBox
    Friend WithEvents grbStałeMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekUzupełniane1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzenieUzupełniane1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnWyzerujDane As System.Windows.Forms.Button
    Friend WithEvents grbProcentMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnObliczMiesiąc1 As System.Windows.Forms.Button
    Friend WithEvents nmrProcent1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZasiłkówKwartalna As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWynagrodzeńKwartalna As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaZasiłek4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWynagrodzenie4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaZasiłek3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWynagrodzenie3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaZasiłek2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWynagrodzenie2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaZasiłek1 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWynagrodzenie1 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents btnObjaśnienia As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc4 As System.Windows.Forms.GroupBox

End Class
