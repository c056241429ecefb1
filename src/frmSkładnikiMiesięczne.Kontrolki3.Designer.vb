Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtChoroba5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona4 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona3 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona2 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnZmieńDniPracy As System.Windows.Forms.Button
    Friend WithEvents chbMiesiąc12 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc11 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc1 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc10 As System.Windows.Forms.CheckBox
    Friend WithEvents chbMiesiąc9 As System.Windows.Forms.CheckBox

End Class
