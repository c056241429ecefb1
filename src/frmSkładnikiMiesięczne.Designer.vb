Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnWypełnijDni = New System.Windows.Forms.Button()
        Me.lblKomunikatIlośćDni = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblIlośćMiesięcyDoŚredniej = New System.Windows.Forms.Label()
        Me.btnPrzywróćDomyślne = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop1 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBezpłatny1 = New System.Windows.Forms.TextBox()
        Me.txtOpieka1 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński1 = New System.Windows.Forms.TextBox()
        Me.chbMiesiąc1 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona1 = New System.Windows.Forms.TextBox()
        Me.txtChoroba1 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc1 = New System.Windows.Forms.Label()
        Me.btnZmieńDniPracy = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop12 = New System.Windows.Forms.CheckBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtBezpłatny12 = New System.Windows.Forms.TextBox()
        Me.txtOpieka12 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński12 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.chbMiesiąc12 = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona12 = New System.Windows.Forms.TextBox()
        Me.txtChoroba12 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc12 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop11 = New System.Windows.Forms.CheckBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtBezpłatny11 = New System.Windows.Forms.TextBox()
        Me.txtOpieka11 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński11 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.chbMiesiąc11 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona11 = New System.Windows.Forms.TextBox()
        Me.txtChoroba11 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc11 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop10 = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtBezpłatny10 = New System.Windows.Forms.TextBox()
        Me.txtOpieka10 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński10 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.chbMiesiąc10 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona10 = New System.Windows.Forms.TextBox()
        Me.txtChoroba10 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc10 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop9 = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtBezpłatny9 = New System.Windows.Forms.TextBox()
        Me.txtOpieka9 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński9 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.chbMiesiąc9 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona9 = New System.Windows.Forms.TextBox()
        Me.txtChoroba9 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc9 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop8 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtBezpłatny8 = New System.Windows.Forms.TextBox()
        Me.txtOpieka8 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński8 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.chbMiesiąc8 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona8 = New System.Windows.Forms.TextBox()
        Me.txtChoroba8 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc8 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop7 = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtBezpłatny7 = New System.Windows.Forms.TextBox()
        Me.txtOpieka7 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński7 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.chbMiesiąc7 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona7 = New System.Windows.Forms.TextBox()
        Me.txtChoroba7 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc7 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop6 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtBezpłatny6 = New System.Windows.Forms.TextBox()
        Me.txtOpieka6 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński6 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.chbMiesiąc6 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona6 = New System.Windows.Forms.TextBox()
        Me.txtChoroba6 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc6 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop5 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtBezpłatny5 = New System.Windows.Forms.TextBox()
        Me.txtOpieka5 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński5 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.chbMiesiąc5 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona5 = New System.Windows.Forms.TextBox()
        Me.txtChoroba5 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc5 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop4 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtBezpłatny4 = New System.Windows.Forms.TextBox()
        Me.txtOpieka4 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński4 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.chbMiesiąc4 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona4 = New System.Windows.Forms.TextBox()
        Me.txtChoroba4 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc4 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop3 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBezpłatny3 = New System.Windows.Forms.TextBox()
        Me.txtOpieka3 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński3 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.chbMiesiąc3 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona3 = New System.Windows.Forms.TextBox()
        Me.txtChoroba3 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc3 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chbUrlop2 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBezpłatny2 = New System.Windows.Forms.TextBox()
        Me.txtOpieka2 = New System.Windows.Forms.TextBox()
        Me.txtMacierzyński2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chbMiesiąc2 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtNieusprawiedliwiona2 = New System.Windows.Forms.TextBox()
        Me.txtChoroba2 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracowałMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc2 = New System.Windows.Forms.Label()
        Me.btnNowozatrudniony = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnWypełnijKwoty = New System.Windows.Forms.Button()
        Me.btnPrzepisz = New System.Windows.Forms.Button()
        Me.lblSumaStałeZasiłki = New System.Windows.Forms.Label()
        Me.lblSumaStałeWynagrodzenia = New System.Windows.Forms.Label()
        Me.grbStałeMiesiąc12 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc11 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.btnSkładnikiZmienne = New System.Windows.Forms.Button()
        Me.grbStałeMiesiąc10 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc9 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc8 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc7 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc6 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc5 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc4 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc3 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc2 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.txtStałeZasiłekMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.txtStałeWynagrodzenieMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grbProcentMiesiąc12 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc12 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc12 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc11 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc11 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc11 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc10 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc10 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc10 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc9 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc9 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc9 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc8 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc8 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc8 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc7 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc7 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc7 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc6 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc6 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc6 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc5 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc5 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc5 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc4 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc4 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc4 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc3 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc3 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc3 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc2 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc2 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc2 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc1 = New System.Windows.Forms.Button()
        Me.nmrProcentMiesiąc1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lblPodstawaSumaStałeZasiłekMiesiąc = New System.Windows.Forms.Label()
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc12 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc11 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc10 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc9 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc8 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc7 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc6 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc5 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc4 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc3 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc2 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaStałeZasiłekMiesiąc1 = New System.Windows.Forms.Label()
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1 = New System.Windows.Forms.Label()
        Me.btnWyzerujDane = New System.Windows.Forms.Button()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grbStałeMiesiąc12.SuspendLayout()
        Me.grbStałeMiesiąc11.SuspendLayout()
        Me.grbStałeMiesiąc10.SuspendLayout()
        Me.grbStałeMiesiąc9.SuspendLayout()
        Me.grbStałeMiesiąc8.SuspendLayout()
        Me.grbStałeMiesiąc7.SuspendLayout()
        Me.grbStałeMiesiąc6.SuspendLayout()
        Me.grbStałeMiesiąc5.SuspendLayout()
        Me.grbStałeMiesiąc4.SuspendLayout()
        Me.grbStałeMiesiąc3.SuspendLayout()
        Me.grbStałeMiesiąc2.SuspendLayout()
        Me.grbStałeMiesiąc1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbProcentMiesiąc12.SuspendLayout()
        CType(Me.nmrProcentMiesiąc12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc11.SuspendLayout()
        CType(Me.nmrProcentMiesiąc11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc10.SuspendLayout()
        CType(Me.nmrProcentMiesiąc10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc9.SuspendLayout()
        CType(Me.nmrProcentMiesiąc9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc8.SuspendLayout()
        CType(Me.nmrProcentMiesiąc8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc7.SuspendLayout()
        CType(Me.nmrProcentMiesiąc7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc6.SuspendLayout()
        CType(Me.nmrProcentMiesiąc6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc5.SuspendLayout()
        CType(Me.nmrProcentMiesiąc5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc4.SuspendLayout()
        CType(Me.nmrProcentMiesiąc4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc3.SuspendLayout()
        CType(Me.nmrProcentMiesiąc3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc2.SuspendLayout()
        CType(Me.nmrProcentMiesiąc2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc1.SuspendLayout()
        CType(Me.nmrProcentMiesiąc1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(11, 3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(1139, 28)
        Me.Label53.TabIndex = 101
        Me.Label53.Text = "Ustalenie podstawy świadczeń chorobowych ze składników stałych"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.btnWypełnijDni)
        Me.GroupBox1.Controls.Add(Me.lblKomunikatIlośćDni)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.lblIlośćMiesięcyDoŚredniej)
        Me.GroupBox1.Controls.Add(Me.btnPrzywróćDomyślne)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.btnZmieńDniPracy)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox18)
        Me.GroupBox1.Controls.Add(Me.GroupBox17)
        Me.GroupBox1.Controls.Add(Me.GroupBox16)
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.GroupBox13)
        Me.GroupBox1.Controls.Add(Me.GroupBox12)
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(683, 569)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dane dotyczące miesięcy"
        '
        'btnWypełnijDni
        '
        Me.btnWypełnijDni.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWypełnijDni.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWypełnijDni.Location = New System.Drawing.Point(104, 65)
        Me.btnWypełnijDni.Name = "btnWypełnijDni"
        Me.btnWypełnijDni.Size = New System.Drawing.Size(56, 33)
        Me.btnWypełnijDni.TabIndex = 114
        Me.btnWypełnijDni.Text = "Wypełnij"
        Me.btnWypełnijDni.UseVisualStyleBackColor = True
        '
        'lblKomunikatIlośćDni
        '
        Me.lblKomunikatIlośćDni.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatIlośćDni.Location = New System.Drawing.Point(299, 533)
        Me.lblKomunikatIlośćDni.Name = "lblKomunikatIlośćDni"
        Me.lblKomunikatIlośćDni.Size = New System.Drawing.Size(316, 30)
        Me.lblKomunikatIlośćDni.TabIndex = 113
        Me.lblKomunikatIlośćDni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(299, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(316, 31)
        Me.Label28.TabIndex = 112
        Me.Label28.Text = "Objaśnienia:  A-choroba  B-urlop macierzyński  C-dni opieki" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & _
            "                   D-urlop bezpłatny  i inne nieob. E-nieob. nieuspr."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIlośćMiesięcyDoŚredniej
        '
        Me.lblIlośćMiesięcyDoŚredniej.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniej.Location = New System.Drawing.Point(249, 538)
        Me.lblIlośćMiesięcyDoŚredniej.Name = "lblIlośćMiesięcyDoŚredniej"
        Me.lblIlośćMiesięcyDoŚredniej.Size = New System.Drawing.Size(30, 20)
        Me.lblIlośćMiesięcyDoŚredniej.TabIndex = 22
        Me.lblIlośćMiesięcyDoŚredniej.Text = "12"
        Me.lblIlośćMiesięcyDoŚredniej.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrzywróćDomyślne
        '
        Me.btnPrzywróćDomyślne.Enabled = False
        Me.btnPrzywróćDomyślne.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzywróćDomyślne.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzywróćDomyślne.Location = New System.Drawing.Point(170, 65)
        Me.btnPrzywróćDomyślne.Name = "btnPrzywróćDomyślne"
        Me.btnPrzywróćDomyślne.Size = New System.Drawing.Size(56, 33)
        Me.btnPrzywróćDomyślne.TabIndex = 110
        Me.btnPrzywróćDomyślne.Text = "Przywróć domyślne"
        Me.btnPrzywróćDomyślne.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(32, 538)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(182, 20)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Ilość miesięcy przyjęta do średniej:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.chbUrlop1)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.txtBezpłatny1)
        Me.GroupBox7.Controls.Add(Me.txtOpieka1)
        Me.GroupBox7.Controls.Add(Me.txtMacierzyński1)
        Me.GroupBox7.Controls.Add(Me.chbMiesiąc1)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.txtNieusprawiedliwiona1)
        Me.GroupBox7.Controls.Add(Me.txtChoroba1)
        Me.GroupBox7.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc1)
        Me.GroupBox7.Controls.Add(Me.txtPrzepracowałMiesiąc1)
        Me.GroupBox7.Controls.Add(Me.lblMiesiąc1)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 100)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox7.Size = New System.Drawing.Size(673, 32)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'chbUrlop1
        '
        Me.chbUrlop1.AutoSize = True
        Me.chbUrlop1.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop1.Name = "chbUrlop1"
        Me.chbUrlop1.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop1.TabIndex = 21
        Me.chbUrlop1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(559, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 16)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "E"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(492, 11)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 16)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "D"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(425, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "C"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(358, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "B"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny1
        '
        Me.txtBezpłatny1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny1.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny1.MaxLength = 2
        Me.txtBezpłatny1.Name = "txtBezpłatny1"
        Me.txtBezpłatny1.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny1.TabIndex = 4
        Me.txtBezpłatny1.Text = "0"
        Me.txtBezpłatny1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka1
        '
        Me.txtOpieka1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka1.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka1.MaxLength = 2
        Me.txtOpieka1.Name = "txtOpieka1"
        Me.txtOpieka1.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka1.TabIndex = 3
        Me.txtOpieka1.Text = "0"
        Me.txtOpieka1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński1
        '
        Me.txtMacierzyński1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński1.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński1.MaxLength = 2
        Me.txtMacierzyński1.Name = "txtMacierzyński1"
        Me.txtMacierzyński1.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński1.TabIndex = 2
        Me.txtMacierzyński1.Text = "0"
        Me.txtMacierzyński1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chbMiesiąc1
        '
        Me.chbMiesiąc1.AutoSize = True
        Me.chbMiesiąc1.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc1.Name = "chbMiesiąc1"
        Me.chbMiesiąc1.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc1.TabIndex = 11
        Me.chbMiesiąc1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(7, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(291, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "A"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNieusprawiedliwiona1
        '
        Me.txtNieusprawiedliwiona1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona1.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona1.MaxLength = 2
        Me.txtNieusprawiedliwiona1.Name = "txtNieusprawiedliwiona1"
        Me.txtNieusprawiedliwiona1.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona1.TabIndex = 5
        Me.txtNieusprawiedliwiona1.Text = "0"
        Me.txtNieusprawiedliwiona1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba1
        '
        Me.txtChoroba1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba1.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba1.MaxLength = 2
        Me.txtChoroba1.Name = "txtChoroba1"
        Me.txtChoroba1.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba1.TabIndex = 1
        Me.txtChoroba1.Text = "0"
        Me.txtChoroba1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc1
        '
        Me.txtMiałPrzepracowaćMiesiąc1.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc1.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc1.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc1.Name = "txtMiałPrzepracowaćMiesiąc1"
        Me.txtMiałPrzepracowaćMiesiąc1.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc1.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc1
        '
        Me.txtPrzepracowałMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc1.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc1.MaxLength = 2
        Me.txtPrzepracowałMiesiąc1.Name = "txtPrzepracowałMiesiąc1"
        Me.txtPrzepracowałMiesiąc1.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc1.TabIndex = 0
        Me.txtPrzepracowałMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc1
        '
        Me.lblMiesiąc1.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc1.Name = "lblMiesiąc1"
        Me.lblMiesiąc1.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc1.TabIndex = 0
        Me.lblMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnZmieńDniPracy
        '
        Me.btnZmieńDniPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZmieńDniPracy.Location = New System.Drawing.Point(236, 65)
        Me.btnZmieńDniPracy.Name = "btnZmieńDniPracy"
        Me.btnZmieńDniPracy.Size = New System.Drawing.Size(56, 33)
        Me.btnZmieńDniPracy.TabIndex = 20
        Me.btnZmieńDniPracy.Text = "Zmień" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "domyślne"
        Me.btnZmieńDniPracy.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(673, 43)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label85
        '
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(616, 7)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(50, 31)
        Me.Label85.TabIndex = 10
        Me.Label85.Text = "Urlop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wypocz."
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 31)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Lp."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(33, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 31)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Tak/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nie"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(288, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 31)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Przyczyna i ilość dni nieobecności" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "usprawiedliwionej i nieusprawied" & _
            "liwionej"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(232, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 31)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Dni pracy"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(159, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 31)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Przepracował" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dni"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Miesiąc / Rok"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox18.Controls.Add(Me.chbUrlop12)
        Me.GroupBox18.Controls.Add(Me.Label79)
        Me.GroupBox18.Controls.Add(Me.Label80)
        Me.GroupBox18.Controls.Add(Me.Label81)
        Me.GroupBox18.Controls.Add(Me.Label82)
        Me.GroupBox18.Controls.Add(Me.txtBezpłatny12)
        Me.GroupBox18.Controls.Add(Me.txtOpieka12)
        Me.GroupBox18.Controls.Add(Me.txtMacierzyński12)
        Me.GroupBox18.Controls.Add(Me.Label83)
        Me.GroupBox18.Controls.Add(Me.chbMiesiąc12)
        Me.GroupBox18.Controls.Add(Me.Label61)
        Me.GroupBox18.Controls.Add(Me.txtNieusprawiedliwiona12)
        Me.GroupBox18.Controls.Add(Me.txtChoroba12)
        Me.GroupBox18.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc12)
        Me.GroupBox18.Controls.Add(Me.txtPrzepracowałMiesiąc12)
        Me.GroupBox18.Controls.Add(Me.lblMiesiąc12)
        Me.GroupBox18.Location = New System.Drawing.Point(5, 496)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox18.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox18.TabIndex = 11
        Me.GroupBox18.TabStop = False
        '
        'chbUrlop12
        '
        Me.chbUrlop12.AutoSize = True
        Me.chbUrlop12.Location = New System.Drawing.Point(635, 12)
        Me.chbUrlop12.Name = "chbUrlop12"
        Me.chbUrlop12.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop12.TabIndex = 29
        Me.chbUrlop12.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(559, 13)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(15, 16)
        Me.Label79.TabIndex = 28
        Me.Label79.Text = "E"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(492, 13)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(15, 16)
        Me.Label80.TabIndex = 27
        Me.Label80.Text = "D"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(425, 13)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(15, 16)
        Me.Label81.TabIndex = 26
        Me.Label81.Text = "C"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(358, 13)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(15, 16)
        Me.Label82.TabIndex = 25
        Me.Label82.Text = "B"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny12
        '
        Me.txtBezpłatny12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny12.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny12.MaxLength = 2
        Me.txtBezpłatny12.Name = "txtBezpłatny12"
        Me.txtBezpłatny12.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny12.TabIndex = 4
        Me.txtBezpłatny12.Text = "0"
        Me.txtBezpłatny12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka12
        '
        Me.txtOpieka12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka12.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka12.MaxLength = 2
        Me.txtOpieka12.Name = "txtOpieka12"
        Me.txtOpieka12.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka12.TabIndex = 3
        Me.txtOpieka12.Text = "0"
        Me.txtOpieka12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński12
        '
        Me.txtMacierzyński12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński12.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński12.MaxLength = 2
        Me.txtMacierzyński12.Name = "txtMacierzyński12"
        Me.txtMacierzyński12.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński12.TabIndex = 2
        Me.txtMacierzyński12.Text = "0"
        Me.txtMacierzyński12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(291, 13)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(15, 16)
        Me.Label83.TabIndex = 21
        Me.Label83.Text = "A"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbMiesiąc12
        '
        Me.chbMiesiąc12.AutoSize = True
        Me.chbMiesiąc12.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc12.Name = "chbMiesiąc12"
        Me.chbMiesiąc12.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc12.TabIndex = 12
        Me.chbMiesiąc12.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(7, 9)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(23, 16)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "12"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNieusprawiedliwiona12
        '
        Me.txtNieusprawiedliwiona12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona12.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona12.MaxLength = 2
        Me.txtNieusprawiedliwiona12.Name = "txtNieusprawiedliwiona12"
        Me.txtNieusprawiedliwiona12.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona12.TabIndex = 5
        Me.txtNieusprawiedliwiona12.Text = "0"
        Me.txtNieusprawiedliwiona12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba12
        '
        Me.txtChoroba12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba12.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba12.MaxLength = 2
        Me.txtChoroba12.Name = "txtChoroba12"
        Me.txtChoroba12.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba12.TabIndex = 1
        Me.txtChoroba12.Text = "0"
        Me.txtChoroba12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc12
        '
        Me.txtMiałPrzepracowaćMiesiąc12.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc12.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc12.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc12.Name = "txtMiałPrzepracowaćMiesiąc12"
        Me.txtMiałPrzepracowaćMiesiąc12.Size = New System.Drawing.Size(30, 20)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
