Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents nmrProcentMiesiąc6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrProcentMiesiąc1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtMacierzyński1 As System.Windows.Forms.TextBox
    Friend WithEvents btnObliczMiesiąc1 As System.Windows.Forms.Button
    Friend WithEvents txtOpieka1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny12 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka12 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński12 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny11 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka11 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński11 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny10 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka10 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński10 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny9 As System.Windows.Forms.TextBox
End Class
