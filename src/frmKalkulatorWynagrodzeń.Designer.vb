Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKalkulatorWynagrodzeń))
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.btnInneProdukty = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.tabTab = New System.Windows.Forms.TabControl()
        Me.tabPracownik = New System.Windows.Forms.TabPage()
        Me.chbAsygnataZasiłkowa = New System.Windows.Forms.CheckBox()
        Me.txtWynagrodzenieNetto = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.btnZobaczWyliczenieNetto = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblZdrowotne = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnego = New System.Windows.Forms.Label()
        Me.txtKwotaDoWypłaty = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblKUP = New System.Windows.Forms.Label()
        Me.lblDochód = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chbKwotaZmniejszająca = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblPodatekDochodowy = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblZaliczka = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rdbStawka18 = New System.Windows.Forms.RadioButton()
        Me.rdbStawka32 = New System.Windows.Forms.RadioButton()
        Me.lblZdrowotneOdliczane = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.rdbKUPBrak = New System.Windows.Forms.RadioButton()
        Me.rdbMiejscowy = New System.Windows.Forms.RadioButton()
        Me.rdbZamiejscowy = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaChorobowa = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblProcent = New System.Windows.Forms.Label()
        Me.lblChorobowe = New System.Windows.Forms.Label()
        Me.lblSumaSpolecznego = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaEmerytalnoRentowa = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.chbOgraniczenie = New System.Windows.Forms.CheckBox()
        Me.lblOgraniczoneZdrRent1 = New System.Windows.Forms.Label()
        Me.lblRentowe = New System.Windows.Forms.Label()
        Me.lblEmerytalne = New System.Windows.Forms.Label()
        Me.lblOgraniczoneEmerytRent = New System.Windows.Forms.Label()
        Me.chbEmerytalneRentowe = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabPracodawca = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblZUSRazem = New System.Windows.Forms.Label()
        Me.lblFunduszeRazem = New System.Windows.Forms.Label()
        Me.lblZdrowotneRazem = New System.Windows.Forms.Label()
        Me.lblSpoleczneRazem = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblWynagrodzenieChoroboweKoszty = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.lblKosztyRazem = New System.Windows.Forms.Label()
        Me.lblNarzutRazem = New System.Windows.Forms.Label()
        Me.lblBruttoKoszty = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaERPracodawcy = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.lblPodstawaWypadkowego = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.nmrStopa = New System.Windows.Forms.NumericUpDown()
        Me.lblWypadkoweTekst = New System.Windows.Forms.Label()
        Me.lblOgraniczone2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblOgraniczone3 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblSumaSpołecznychPracod = New System.Windows.Forms.Label()
        Me.lblWypadkowe = New System.Windows.Forms.Label()
        Me.lblRentowePracod = New System.Windows.Forms.Label()
        Me.lblEmerytalnePracod = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaFunduszy = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.btnSprawdź = New System.Windows.Forms.Button()
        Me.chbFundGwarŚwiadPrac = New System.Windows.Forms.CheckBox()
        Me.chbFunduszPracy = New System.Windows.Forms.CheckBox()
        Me.lblSumaFunduszy = New System.Windows.Forms.Label()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.lblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tabOgraniczenie = New System.Windows.Forms.TabPage()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblPrzekroczenieRóżnica = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblOgraniczenieMiesięczneTekst = New System.Windows.Forms.Label()
        Me.lblLimit = New System.Windows.Forms.Label()
        Me.grpOświadczenie = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtPrzychódDrugiegoPracodawcy = New System.Windows.Forms.TextBox()
        Me.txtSumaWszystkichPracodawców = New System.Windows.Forms.TextBox()
        Me.grpMiesiące = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblSumaRoku = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtLuty = New System.Windows.Forms.TextBox()
        Me.txtMarzec = New System.Windows.Forms.TextBox()
        Me.txtKwiecień = New System.Windows.Forms.TextBox()
        Me.txtMaj = New System.Windows.Forms.TextBox()
        Me.txtCzerwiec = New System.Windows.Forms.TextBox()
        Me.txtLipiec = New System.Windows.Forms.TextBox()
        Me.txtSierpień = New System.Windows.Forms.TextBox()
        Me.txtWrzesień = New System.Windows.Forms.TextBox()
        Me.txtPaździernik = New System.Windows.Forms.TextBox()
        Me.txtListopad = New System.Windows.Forms.TextBox()
        Me.txtStyczeń = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblLimitRoczny = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rdbPracaWielu = New System.Windows.Forms.RadioButton()
        Me.rdbPracaJedna = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lblPracownikNowoZatrudnionyText = New System.Windows.Forms.Label()
        Me.dtpDzieńZatrudnienia = New System.Windows.Forms.DateTimePicker()
        Me.lblDataZatrudnieniaText = New System.Windows.Forms.Label()
        Me.chbMiesiącZatrudnienia = New System.Windows.Forms.CheckBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.btnWynagrodzenieZaBM = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lblDniZasiłkuOpiekuńczego = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuChorobowego100 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuChorobowego80 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuChorobowego70 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblDniWynagrodzeniaChorobowego100 = New System.Windows.Forms.Label()
        Me.lblDniWynagrodzeniaChorobowego80 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.btnZwolnienia = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lblWykrzyknik1 = New System.Windows.Forms.Label()
        Me.btnZobaczWyliczenieOpiekuńczego = New System.Windows.Forms.Button()
        Me.lblZasiłekOpiekuńczy = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.lblWykrzyknik = New System.Windows.Forms.Label()
        Me.btnZmniejsz25 = New System.Windows.Forms.Button()
        Me.btnZobaczWyliczenieZasadniczego = New System.Windows.Forms.Button()
        Me.btnZobaczWyliczenieZasiłku = New System.Windows.Forms.Button()
        Me.btnZobaczWyliczenieWynagrodzenia = New System.Windows.Forms.Button()
        Me.lblWynagrodzenieZasadnicze = New System.Windows.Forms.Label()
        Me.lblZasiłekChorobowy = New System.Windows.Forms.Label()
        Me.lblWynagrodzenieChorobowe = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tabSkładniki = New System.Windows.Forms.TabControl()
        Me.tabMiesięczne = New System.Windows.Forms.TabPage()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblOkresRozliczeniowyRok = New System.Windows.Forms.Label()
        Me.lblOkresRozliczeniowyMiesiąc = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.btnSkładnikiMiesięczne = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblIlośćMiesięcyDoŚredniej = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenie = New System.Windows.Forms.Label()
        Me.lblSumaWynagrodzenieStałychZmiennych = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lblIlośćMiesięcyDoŚredniejZasiłek = New System.Windows.Forms.Label()
        Me.lblPodstawaZasiłek = New System.Windows.Forms.Label()
        Me.lblSumaZasiłekStałychZmiennych = New System.Windows.Forms.Label()
        Me.tabKwartalne = New System.Windows.Forms.TabPage()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia = New System.Windows.Forms.Label()
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia = New System.Windows.Forms.Label()
        Me.lblSumaskładnikówKwartalnychWynagrodzenia = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki = New System.Windows.Forms.Label()
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki = New System.Windows.Forms.Label()
        Me.lblSumaSkładnikówKwartalnychZasiłki = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.lblRokRozliczeniowyKwartalny = New System.Windows.Forms.Label()
        Me.lblMiesiącRozliczeniowyKwartalny = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.btnSkładnikiKwartalne = New System.Windows.Forms.Button()
        Me.tabRoczne = New System.Windows.Forms.TabPage()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia = New System.Windows.Forms.Label()
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia = New System.Windows.Forms.Label()
        Me.lblSumaSkładnikówRocznychWynagrodzenia = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek = New System.Windows.Forms.Label()
        Me.lblRocznaPodstawaŚwiadczeńZasiłki = New System.Windows.Forms.Label()
        Me.lblSumaSkładnikówRocznychZasiłek = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.lblRokRozliczeniowyRoczny = New System.Windows.Forms.Label()
        Me.lblMiesiącRozliczeniowyRoczny = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.btnSkładnikiRoczne = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.lblSumaPodstawaZasiłek = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.lblSumaPodstawaWynagrodzenie = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lblIlośćDniChoroby = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.cmbEtatPierwsze = New System.Windows.Forms.ComboBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.cmbEtatDrugie = New System.Windows.Forms.ComboBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.chbPracownikMłodociany = New System.Windows.Forms.CheckBox()
        Me.chbPierwszyRokPracy = New System.Windows.Forms.CheckBox()
        Me.lblPierwszyRokPracy = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.btnDrukuj = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.tabTab.SuspendLayout()
        Me.tabPracownik.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tabPracodawca.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.tabOgraniczenie.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.grpOświadczenie.SuspendLayout()
        Me.grpMiesiące.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.tabSkładniki.SuspendLayout()
        Me.tabMiesięczne.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.tabKwartalne.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.tabRoczne.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Location = New System.Drawing.Point(1167, 739)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 80
        Me.Label18.Text = "2019  wer. 2.6"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(1116, 723)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 13)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = "kontakt@przyklad.example"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1143, 15)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(99, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(1164, 707)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Jan Kowalski"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(173, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(914, 34)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Kalkulator wynagrodzeń i zasiłków chorobowych oraz zasiłków opiekuńczych"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnZakończ
        '
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BtnZakończ.Location = New System.Drawing.Point(22, 718)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(141, 33)
        Me.BtnZakończ.TabIndex = 49
        Me.BtnZakończ.Text = "Zakończ"
        Me.BtnZakończ.UseVisualStyleBackColor = True
        '
        'btnInneProdukty
        '
        Me.btnInneProdukty.Location = New System.Drawing.Point(819, 718)
        Me.btnInneProdukty.Name = "btnInneProdukty"
        Me.btnInneProdukty.Size = New System.Drawing.Size(141, 33)
        Me.btnInneProdukty.TabIndex = 83
        Me.btnInneProdukty.Text = "Inne programy"
        Me.btnInneProdukty.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(121, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(355, 34)
        Me.Label52.TabIndex = 84
        Me.Label52.Text = "Wyliczenie wynagrodzenia netto"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(16, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(564, 34)
        Me.Label53.TabIndex = 85
        Me.Label53.Text = "Wyliczenie świadczeń chorobowych"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.tabTab)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Location = New System.Drawing.Point(645, 48)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(597, 654)
        Me.GroupBox12.TabIndex = 86
        Me.GroupBox12.TabStop = False
        '
        'tabTab
        '
        Me.tabTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabTab.Controls.Add(Me.tabPracownik)
        Me.tabTab.Controls.Add(Me.tabPracodawca)
        Me.tabTab.Controls.Add(Me.tabOgraniczenie)
        Me.tabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabTab.Location = New System.Drawing.Point(0, 55)
        Me.tabTab.Name = "tabTab"
        Me.tabTab.SelectedIndex = 0
        Me.tabTab.Size = New System.Drawing.Size(597, 598)
        Me.tabTab.TabIndex = 85
        '
        'tabPracownik
        '
        Me.tabPracownik.BackColor = System.Drawing.Color.Bisque
        Me.tabPracownik.Controls.Add(Me.chbAsygnataZasiłkowa)
        Me.tabPracownik.Controls.Add(Me.txtWynagrodzenieNetto)
        Me.tabPracownik.Controls.Add(Me.Label45)
        Me.tabPracownik.Controls.Add(Me.btnZobaczWyliczenieNetto)
        Me.tabPracownik.Controls.Add(Me.GroupBox2)
        Me.tabPracownik.Controls.Add(Me.txtKwotaDoWypłaty)
        Me.tabPracownik.Controls.Add(Me.Label17)
        Me.tabPracownik.Controls.Add(Me.GroupBox3)
        Me.tabPracownik.Controls.Add(Me.GroupBox1)
        Me.tabPracownik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPracownik.Location = New System.Drawing.Point(4, 24)
        Me.tabPracownik.Name = "tabPracownik"
        Me.tabPracownik.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPracownik.Size = New System.Drawing.Size(589, 570)
        Me.tabPracownik.TabIndex = 0
        Me.tabPracownik.Text = "Pracownik"
        '
        'chbAsygnataZasiłkowa
        '
        Me.chbAsygnataZasiłkowa.AutoSize = True
        Me.chbAsygnataZasiłkowa.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbAsygnataZasiłkowa.Checked = True
        Me.chbAsygnataZasiłkowa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbAsygnataZasiłkowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbAsygnataZasiłkowa.ForeColor = System.Drawing.SystemColors.Highlight
        Me.chbAsygnataZasiłkowa.Location = New System.Drawing.Point(42, 545)
        Me.chbAsygnataZasiłkowa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbAsygnataZasiłkowa.Name = "chbAsygnataZasiłkowa"
        Me.chbAsygnataZasiłkowa.Size = New System.Drawing.Size(170, 17)
        Me.chbAsygnataZasiłkowa.TabIndex = 111
        Me.chbAsygnataZasiłkowa.Text = "Oddzielna asygnata zasiłkowa"
        Me.chbAsygnataZasiłkowa.UseVisualStyleBackColor = True
        '
        'txtWynagrodzenieNetto
        '
        Me.txtWynagrodzenieNetto.BackColor = System.Drawing.Color.LightSalmon
        Me.txtWynagrodzenieNetto.Enabled = False
        Me.txtWynagrodzenieNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieNetto.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtWynagrodzenieNetto.Location = New System.Drawing.Point(115, 515)
        Me.txtWynagrodzenieNetto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWynagrodzenieNetto.Name = "txtWynagrodzenieNetto"
        Me.txtWynagrodzenieNetto.Size = New System.Drawing.Size(97, 24)
        Me.txtWynagrodzenieNetto.TabIndex = 110
        Me.txtWynagrodzenieNetto.Text = "0,00"
        Me.txtWynagrodzenieNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label45.Location = New System.Drawing.Point(17, 509)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(94, 26)
        Me.Label45.TabIndex = 109
        Me.Label45.Text = "Wynagrodzenie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "netto:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnZobaczWyliczenieNetto
        '
        Me.btnZobaczWyliczenieNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZobaczWyliczenieNetto.Location = New System.Drawing.Point(430, 515)
        Me.btnZobaczWyliczenieNetto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZobaczWyliczenieNetto.Name = "btnZobaczWyliczenieNetto"
        Me.btnZobaczWyliczenieNetto.Size = New System.Drawing.Size(142, 24)
        Me.btnZobaczWyliczenieNetto.TabIndex = 108
        Me.btnZobaczWyliczenieNetto.Text = "Zobacz wyliczenie"
        Me.btnZobaczWyliczenieNetto.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblZdrowotne)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnego)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(17, 201)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(555, 67)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ubezpieczenia zdrowotne"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(151, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Podstawa ubezpieczenia zdrowotnego"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(181, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Ubezpieczenie zdrowotne 9%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotne
        '
        Me.lblZdrowotne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotne.Location = New System.Drawing.Point(370, 38)
        Me.lblZdrowotne.Name = "lblZdrowotne"
        Me.lblZdrowotne.Size = New System.Drawing.Size(80, 15)
        Me.lblZdrowotne.TabIndex = 15
        Me.lblZdrowotne.Text = "0,00"
        Me.lblZdrowotne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnego
        '
        Me.lblPodstawaZdrowotnego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZdrowotnego.Location = New System.Drawing.Point(370, 20)
        Me.lblPodstawaZdrowotnego.Name = "lblPodstawaZdrowotnego"
        Me.lblPodstawaZdrowotnego.Size = New System.Drawing.Size(80, 13)
        Me.lblPodstawaZdrowotnego.TabIndex = 13
        Me.lblPodstawaZdrowotnego.Text = "0,00"
        Me.lblPodstawaZdrowotnego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKwotaDoWypłaty
        '
        Me.txtKwotaDoWypłaty.BackColor = System.Drawing.Color.LightSalmon
        Me.txtKwotaDoWypłaty.Enabled = False
        Me.txtKwotaDoWypłaty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKwotaDoWypłaty.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtKwotaDoWypłaty.Location = New System.Drawing.Point(315, 515)
        Me.txtKwotaDoWypłaty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKwotaDoWypłaty.Name = "txtKwotaDoWypłaty"
        Me.txtKwotaDoWypłaty.Size = New System.Drawing.Size(97, 24)
        Me.txtKwotaDoWypłaty.TabIndex = 72
        Me.txtKwotaDoWypłaty.Text = "0,00"
        Me.txtKwotaDoWypłaty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(238, 509)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 26)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Kwota " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "do wypłaty:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblKUP)
        Me.GroupBox3.Controls.Add(Me.lblDochód)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.chbKwotaZmniejszająca)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.lblPodatekDochodowy)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.lblZaliczka)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczane)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.GroupBox22)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(17, 274)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(555, 222)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Podatek dochodowy"
        '
        'lblKUP
        '
        Me.lblKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKUP.Location = New System.Drawing.Point(370, 36)
        Me.lblKUP.Name = "lblKUP"
        Me.lblKUP.Size = New System.Drawing.Size(80, 13)
        Me.lblKUP.TabIndex = 59
        Me.lblKUP.Text = "111,25"
        Me.lblKUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDochód
        '
        Me.lblDochód.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDochód.Location = New System.Drawing.Point(370, 77)
        Me.lblDochód.Name = "lblDochód"
        Me.lblDochód.Size = New System.Drawing.Size(80, 13)
        Me.lblDochód.TabIndex = 58
        Me.lblDochód.Text = "0"
        Me.lblDochód.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(181, 77)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(163, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Dochód"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(181, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(163, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Kwota zmniejszająca podatek"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbKwotaZmniejszająca
        '
        Me.chbKwotaZmniejszająca.AutoSize = True
        Me.chbKwotaZmniejszająca.Checked = True
        Me.chbKwotaZmniejszająca.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbKwotaZmniejszająca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbKwotaZmniejszająca.Location = New System.Drawing.Point(433, 102)
        Me.chbKwotaZmniejszająca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbKwotaZmniejszająca.Name = "chbKwotaZmniejszająca"
        Me.chbKwotaZmniejszająca.Size = New System.Drawing.Size(49, 17)
        Me.chbKwotaZmniejszająca.TabIndex = 61
        Me.chbKwotaZmniejszająca.Text = "PIT2"
        Me.chbKwotaZmniejszająca.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(181, 127)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 13)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Stawka podatku"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodatekDochodowy
        '
        Me.lblPodatekDochodowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekDochodowy.Location = New System.Drawing.Point(370, 152)
        Me.lblPodatekDochodowy.Name = "lblPodatekDochodowy"
        Me.lblPodatekDochodowy.Size = New System.Drawing.Size(80, 13)
        Me.lblPodatekDochodowy.TabIndex = 63
        Me.lblPodatekDochodowy.Text = "0,00"
        Me.lblPodatekDochodowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(181, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(163, 13)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Podatek dochodowy"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZaliczka
        '
        Me.lblZaliczka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaliczka.Location = New System.Drawing.Point(370, 201)
        Me.lblZaliczka.Name = "lblZaliczka"
        Me.lblZaliczka.Size = New System.Drawing.Size(80, 15)
        Me.lblZaliczka.TabIndex = 70
        Me.lblZaliczka.Text = "0"
        Me.lblZaliczka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(157, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(187, 13)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Zaliczka na podatek dochodowy"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.rdbStawka18)
        Me.FlowLayoutPanel2.Controls.Add(Me.rdbStawka32)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(430, 121)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(104, 22)
        Me.FlowLayoutPanel2.TabIndex = 66
        '
        'rdbStawka18
        '
        Me.rdbStawka18.AutoSize = True
        Me.rdbStawka18.Checked = True
        Me.rdbStawka18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka18.Location = New System.Drawing.Point(3, 4)
        Me.rdbStawka18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka18.Name = "rdbStawka18"
        Me.rdbStawka18.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka18.TabIndex = 29
        Me.rdbStawka18.TabStop = True
        Me.rdbStawka18.Text = "18%"
        Me.rdbStawka18.UseVisualStyleBackColor = True
        '
        'rdbStawka32
        '
        Me.rdbStawka32.AutoSize = True
        Me.rdbStawka32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka32.Location = New System.Drawing.Point(54, 4)
        Me.rdbStawka32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka32.Name = "rdbStawka32"
        Me.rdbStawka32.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka32.TabIndex = 30
        Me.rdbStawka32.Text = "32%"
        Me.rdbStawka32.UseVisualStyleBackColor = True
        '
        'lblZdrowotneOdliczane
        '
        Me.lblZdrowotneOdliczane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOdliczane.Location = New System.Drawing.Point(370, 177)
        Me.lblZdrowotneOdliczane.Name = "lblZdrowotneOdliczane"
        Me.lblZdrowotneOdliczane.Size = New System.Drawing.Size(80, 13)
        Me.lblZdrowotneOdliczane.TabIndex = 68
        Me.lblZdrowotneOdliczane.Text = "0,00"
        Me.lblZdrowotneOdliczane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(157, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(187, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Ubezpieczenie zdrowotne odliczane"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.rdbKUPBrak)
        Me.GroupBox22.Controls.Add(Me.rdbMiejscowy)
        Me.GroupBox22.Controls.Add(Me.rdbZamiejscowy)
        Me.GroupBox22.Controls.Add(Me.Label10)
        Me.GroupBox22.Location = New System.Drawing.Point(184, 7)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(157, 67)
        Me.GroupBox22.TabIndex = 71
        Me.GroupBox22.TabStop = False
        '
        'rdbKUPBrak
        '
        Me.rdbKUPBrak.AutoSize = True
        Me.rdbKUPBrak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbKUPBrak.Location = New System.Drawing.Point(69, 44)
        Me.rdbKUPBrak.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbKUPBrak.Name = "rdbKUPBrak"
        Me.rdbKUPBrak.Size = New System.Drawing.Size(46, 17)
        Me.rdbKUPBrak.TabIndex = 57
        Me.rdbKUPBrak.Text = "brak"
        Me.rdbKUPBrak.UseVisualStyleBackColor = True
        '
        'rdbMiejscowy
        '
        Me.rdbMiejscowy.AutoSize = True
        Me.rdbMiejscowy.Checked = True
        Me.rdbMiejscowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbMiejscowy.Location = New System.Drawing.Point(69, 8)
        Me.rdbMiejscowy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbMiejscowy.Name = "rdbMiejscowy"
        Me.rdbMiejscowy.Size = New System.Drawing.Size(73, 17)
        Me.rdbMiejscowy.TabIndex = 19
        Me.rdbMiejscowy.TabStop = True
        Me.rdbMiejscowy.Text = "miejscowy"
        Me.rdbMiejscowy.UseVisualStyleBackColor = True
        '
        'rdbZamiejscowy
        '
        Me.rdbZamiejscowy.AutoSize = True
        Me.rdbZamiejscowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbZamiejscowy.Location = New System.Drawing.Point(69, 26)
        Me.rdbZamiejscowy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbZamiejscowy.Name = "rdbZamiejscowy"
        Me.rdbZamiejscowy.Size = New System.Drawing.Size(84, 17)
        Me.rdbZamiejscowy.TabIndex = 20
        Me.rdbZamiejscowy.Text = "zamiejscowy"
        Me.rdbZamiejscowy.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(17, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 20)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "KUP"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPodstawaChorobowa)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblProcent)
        Me.GroupBox1.Controls.Add(Me.lblChorobowe)
        Me.GroupBox1.Controls.Add(Me.lblSumaSpolecznego)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(555, 185)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ubezpieczenia społeczne"
        '
        'lblPodstawaChorobowa
        '
        Me.lblPodstawaChorobowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaChorobowa.Location = New System.Drawing.Point(370, 112)
        Me.lblPodstawaChorobowa.Name = "lblPodstawaChorobowa"
        Me.lblPodstawaChorobowa.Size = New System.Drawing.Size(80, 13)
        Me.lblPodstawaChorobowa.TabIndex = 58
        Me.lblPodstawaChorobowa.Text = "0,00"
        Me.lblPodstawaChorobowa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Podstawa ubezpieczenia chorobowego"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent
        '
        Me.lblProcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProcent.Location = New System.Drawing.Point(454, 162)
        Me.lblProcent.Name = "lblProcent"
        Me.lblProcent.Size = New System.Drawing.Size(95, 16)
        Me.lblProcent.TabIndex = 56
        Me.lblProcent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChorobowe
        '
        Me.lblChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChorobowe.Location = New System.Drawing.Point(370, 131)
        Me.lblChorobowe.Name = "lblChorobowe"
        Me.lblChorobowe.Size = New System.Drawing.Size(80, 13)
        Me.lblChorobowe.TabIndex = 7
        Me.lblChorobowe.Text = "0,00"
        Me.lblChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSpolecznego
        '
        Me.lblSumaSpolecznego.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpolecznego.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpolecznego.Location = New System.Drawing.Point(370, 162)
        Me.lblSumaSpolecznego.Name = "lblSumaSpolecznego"
        Me.lblSumaSpolecznego.Size = New System.Drawing.Size(80, 15)
        Me.lblSumaSpolecznego.TabIndex = 8
        Me.lblSumaSpolecznego.Text = "0,00"
        Me.lblSumaSpolecznego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(181, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Suma ubezpieczeń społecznych"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(154, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Ubezpieczenie chorobowe 2,45%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblPodstawaEmerytalnoRentowa)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.chbOgraniczenie)
        Me.GroupBox5.Controls.Add(Me.lblOgraniczoneZdrRent1)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
