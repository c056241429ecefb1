Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPrzepracowałMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc1 As System.Windows.Forms.Label
    Friend WithEvents btnPrzywróćDomyślne As System.Windows.Forms.Button
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents txtMiałPrzepracowaćMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona12 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba12 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona11 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba11 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracowałMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtNieusprawiedliwiona10 As System.Windows.Forms.TextBox
    Friend WithEvents txtChoroba10 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc10 As System.Windows.Forms.TextBox
End Class
