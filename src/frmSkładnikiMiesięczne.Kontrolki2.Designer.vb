Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPrzepracowałMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona9 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona8 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona7 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona6 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona5 As System.Windows.Forms.TextBox
End Class
