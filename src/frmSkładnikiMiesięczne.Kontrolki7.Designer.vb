Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtOpieka9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński9 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny8 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński8 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny7 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński7 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny6 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński6 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny5 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński5 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtBezpłatny4 As System.Windows.Forms.TextBox
    Friend WithEvents txtOpieka4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMacierzyński4 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label

End Class
