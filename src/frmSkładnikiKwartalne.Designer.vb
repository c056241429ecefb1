Partial Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    'UWAGA: następującą procedurą jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnPrzepisz = New System.Windows.Forms.Button()
        Me.lblSumaZasiłekUzupełniany = New System.Windows.Forms.Label()
        Me.lblSumaWynagrodzenieUzupełniane = New System.Windows.Forms.Label()
        Me.grbStałeMiesiąc4 = New System.Windows.Forms.GroupBox()
        Me.btnZasiłekPrzelicz4 = New System.Windows.Forms.Button()
        Me.btnWynagrodzeniePrzelicz4 = New System.Windows.Forms.Button()
        Me.txtZasiłekUzupełniane4 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzenieUzupełniane4 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc3 = New System.Windows.Forms.GroupBox()
        Me.btnZasiłekPrzelicz3 = New System.Windows.Forms.Button()
        Me.btnWynagrodzeniePrzelicz3 = New System.Windows.Forms.Button()
        Me.txtZasiłekUzupełniane3 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzenieUzupełniane3 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc2 = New System.Windows.Forms.GroupBox()
        Me.btnZasiłekPrzelicz2 = New System.Windows.Forms.Button()
        Me.btnWynagrodzeniePrzelicz2 = New System.Windows.Forms.Button()
        Me.txtZasiłekUzupełniane2 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzenieUzupełniane2 = New System.Windows.Forms.TextBox()
        Me.grbStałeMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.btnZasiłekPrzelicz1 = New System.Windows.Forms.Button()
        Me.btnWynagrodzeniePrzelicz1 = New System.Windows.Forms.Button()
        Me.txtZasiłekUzupełniane1 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzenieUzupełniane1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnWyzerujDane = New System.Windows.Forms.Button()
        Me.grbProcentMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc1 = New System.Windows.Forms.Button()
        Me.nmrProcent1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lblPodstawaZasiłkówKwartalna = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzeńKwartalna = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaZasiłek4 = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenie4 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaZasiłek3 = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenie3 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaZasiłek2 = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenie2 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaZasiłek1 = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenie1 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grbProcentMiesiąc4 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc4 = New System.Windows.Forms.Button()
        Me.nmrProcent4 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc3 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc3 = New System.Windows.Forms.Button()
        Me.nmrProcent3 = New System.Windows.Forms.NumericUpDown()
        Me.grbProcentMiesiąc2 = New System.Windows.Forms.GroupBox()
        Me.btnObliczMiesiąc2 = New System.Windows.Forms.Button()
        Me.nmrProcent2 = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblKomunikatIlośćDni = New System.Windows.Forms.Label()
        Me.lblIlośćMiesięcyDoŚredniej = New System.Windows.Forms.Label()
        Me.btnPrzywróćDomyślne = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblMiesięcy1 = New System.Windows.Forms.Label()
        Me.txtMiałPrzepracowaćKwartał1 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracował1 = New System.Windows.Forms.TextBox()
        Me.lblKwartał1 = New System.Windows.Forms.Label()
        Me.btnZmieńDniPracy = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lblMiesięcy4 = New System.Windows.Forms.Label()
        Me.txtMiałPrzepracowaćKwartał4 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracował4 = New System.Windows.Forms.TextBox()
        Me.lblKwartał4 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblMiesięcy3 = New System.Windows.Forms.Label()
        Me.txtMiałPrzepracowaćKwartał3 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracował3 = New System.Windows.Forms.TextBox()
        Me.lblKwartał3 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblMiesięcy2 = New System.Windows.Forms.Label()
        Me.txtMiałPrzepracowaćKwartał2 = New System.Windows.Forms.TextBox()
        Me.txtPrzepracował2 = New System.Windows.Forms.TextBox()
        Me.lblKwartał2 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btnPrzepisz2 = New System.Windows.Forms.Button()
        Me.lblSumaZasiłekPrzyjmowany = New System.Windows.Forms.Label()
        Me.lblSumaWynagrodzeniePrzyjmowane = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.txtZasiłekPrzyjmowane4 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzeniePrzyjmowane4 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.txtZasiłekPrzyjmowane3 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzeniePrzyjmowane3 = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.txtZasiłekPrzyjmowane2 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzeniePrzyjmowane2 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.txtZasiłekPrzyjmowane1 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzeniePrzyjmowane1 = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblDataZatrudnieniaPracownikaText = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.grbStałeMiesiąc4.SuspendLayout()
        Me.grbStałeMiesiąc3.SuspendLayout()
        Me.grbStałeMiesiąc2.SuspendLayout()
        Me.grbStałeMiesiąc1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grbProcentMiesiąc1.SuspendLayout()
        CType(Me.nmrProcent1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbProcentMiesiąc4.SuspendLayout()
        CType(Me.nmrProcent4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc3.SuspendLayout()
        CType(Me.nmrProcent3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbProcentMiesiąc2.SuspendLayout()
        CType(Me.nmrProcent2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.btnPrzepisz)
        Me.GroupBox2.Controls.Add(Me.lblSumaZasiłekUzupełniany)
        Me.GroupBox2.Controls.Add(Me.lblSumaWynagrodzenieUzupełniane)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc4)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc3)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc2)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc1)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(330, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 312)
        Me.GroupBox2.TabIndex = 119
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Składniki podlegające uzupełnieniu"
        '
        'btnPrzepisz
        '
        Me.btnPrzepisz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepisz.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepisz.Location = New System.Drawing.Point(96, 65)
        Me.btnPrzepisz.Name = "btnPrzepisz"
        Me.btnPrzepisz.Size = New System.Drawing.Size(64, 33)
        Me.btnPrzepisz.TabIndex = 112
        Me.btnPrzepisz.Text = "Przepisz"
        Me.btnPrzepisz.UseVisualStyleBackColor = True
        '
        'lblSumaZasiłekUzupełniany
        '
        Me.lblSumaZasiłekUzupełniany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZasiłekUzupełniany.Location = New System.Drawing.Point(130, 266)
        Me.lblSumaZasiłekUzupełniany.Name = "lblSumaZasiłekUzupełniany"
        Me.lblSumaZasiłekUzupełniany.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaZasiłekUzupełniany.TabIndex = 24
        Me.lblSumaZasiłekUzupełniany.Text = "0,00"
        Me.lblSumaZasiłekUzupełniany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaWynagrodzenieUzupełniane
        '
        Me.lblSumaWynagrodzenieUzupełniane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaWynagrodzenieUzupełniane.Location = New System.Drawing.Point(6, 266)
        Me.lblSumaWynagrodzenieUzupełniane.Name = "lblSumaWynagrodzenieUzupełniane"
        Me.lblSumaWynagrodzenieUzupełniane.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaWynagrodzenieUzupełniane.TabIndex = 23
        Me.lblSumaWynagrodzenieUzupełniane.Text = "0,00"
        Me.lblSumaWynagrodzenieUzupełniane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbStałeMiesiąc4
        '
        Me.grbStałeMiesiąc4.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc4.Controls.Add(Me.btnZasiłekPrzelicz4)
        Me.grbStałeMiesiąc4.Controls.Add(Me.btnWynagrodzeniePrzelicz4)
        Me.grbStałeMiesiąc4.Controls.Add(Me.txtZasiłekUzupełniane4)
        Me.grbStałeMiesiąc4.Controls.Add(Me.txtWynagrodzenieUzupełniane4)
        Me.grbStałeMiesiąc4.Location = New System.Drawing.Point(4, 208)
        Me.grbStałeMiesiąc4.Name = "grbStałeMiesiąc4"
        Me.grbStałeMiesiąc4.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc4.TabIndex = 5
        Me.grbStałeMiesiąc4.TabStop = False
        '
        'btnZasiłekPrzelicz4
        '
        Me.btnZasiłekPrzelicz4.Enabled = False
        Me.btnZasiłekPrzelicz4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZasiłekPrzelicz4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnZasiłekPrzelicz4.Location = New System.Drawing.Point(200, 8)
        Me.btnZasiłekPrzelicz4.Name = "btnZasiłekPrzelicz4"
        Me.btnZasiłekPrzelicz4.Size = New System.Drawing.Size(46, 22)
        Me.btnZasiłekPrzelicz4.TabIndex = 116
        Me.btnZasiłekPrzelicz4.Text = "Przelicz"
        Me.btnZasiłekPrzelicz4.UseVisualStyleBackColor = True
        '
        'btnWynagrodzeniePrzelicz4
        '
        Me.btnWynagrodzeniePrzelicz4.Enabled = False
        Me.btnWynagrodzeniePrzelicz4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWynagrodzeniePrzelicz4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWynagrodzeniePrzelicz4.Location = New System.Drawing.Point(76, 8)
        Me.btnWynagrodzeniePrzelicz4.Name = "btnWynagrodzeniePrzelicz4"
        Me.btnWynagrodzeniePrzelicz4.Size = New System.Drawing.Size(46, 22)
        Me.btnWynagrodzeniePrzelicz4.TabIndex = 115
        Me.btnWynagrodzeniePrzelicz4.Text = "Przelicz"
        Me.btnWynagrodzeniePrzelicz4.UseVisualStyleBackColor = True
        '
        'txtZasiłekUzupełniane4
        '
        Me.txtZasiłekUzupełniane4.Enabled = False
        Me.txtZasiłekUzupełniane4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekUzupełniane4.Location = New System.Drawing.Point(139, 9)
        Me.txtZasiłekUzupełniane4.MaxLength = 8
        Me.txtZasiłekUzupełniane4.Name = "txtZasiłekUzupełniane4"
        Me.txtZasiłekUzupełniane4.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekUzupełniane4.TabIndex = 1
        Me.txtZasiłekUzupełniane4.Text = "0,00"
        Me.txtZasiłekUzupełniane4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzenieUzupełniane4
        '
        Me.txtWynagrodzenieUzupełniane4.Enabled = False
        Me.txtWynagrodzenieUzupełniane4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieUzupełniane4.Location = New System.Drawing.Point(15, 9)
        Me.txtWynagrodzenieUzupełniane4.MaxLength = 8
        Me.txtWynagrodzenieUzupełniane4.Name = "txtWynagrodzenieUzupełniane4"
        Me.txtWynagrodzenieUzupełniane4.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzenieUzupełniane4.TabIndex = 0
        Me.txtWynagrodzenieUzupełniane4.Text = "0,00"
        Me.txtWynagrodzenieUzupełniane4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc3
        '
        Me.grbStałeMiesiąc3.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc3.Controls.Add(Me.btnZasiłekPrzelicz3)
        Me.grbStałeMiesiąc3.Controls.Add(Me.btnWynagrodzeniePrzelicz3)
        Me.grbStałeMiesiąc3.Controls.Add(Me.txtZasiłekUzupełniane3)
        Me.grbStałeMiesiąc3.Controls.Add(Me.txtWynagrodzenieUzupełniane3)
        Me.grbStałeMiesiąc3.Location = New System.Drawing.Point(4, 172)
        Me.grbStałeMiesiąc3.Name = "grbStałeMiesiąc3"
        Me.grbStałeMiesiąc3.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc3.TabIndex = 4
        Me.grbStałeMiesiąc3.TabStop = False
        '
        'btnZasiłekPrzelicz3
        '
        Me.btnZasiłekPrzelicz3.Enabled = False
        Me.btnZasiłekPrzelicz3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZasiłekPrzelicz3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnZasiłekPrzelicz3.Location = New System.Drawing.Point(200, 8)
        Me.btnZasiłekPrzelicz3.Name = "btnZasiłekPrzelicz3"
        Me.btnZasiłekPrzelicz3.Size = New System.Drawing.Size(46, 22)
        Me.btnZasiłekPrzelicz3.TabIndex = 116
        Me.btnZasiłekPrzelicz3.Text = "Przelicz"
        Me.btnZasiłekPrzelicz3.UseVisualStyleBackColor = True
        '
        'btnWynagrodzeniePrzelicz3
        '
        Me.btnWynagrodzeniePrzelicz3.Enabled = False
        Me.btnWynagrodzeniePrzelicz3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWynagrodzeniePrzelicz3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWynagrodzeniePrzelicz3.Location = New System.Drawing.Point(76, 8)
        Me.btnWynagrodzeniePrzelicz3.Name = "btnWynagrodzeniePrzelicz3"
        Me.btnWynagrodzeniePrzelicz3.Size = New System.Drawing.Size(46, 22)
        Me.btnWynagrodzeniePrzelicz3.TabIndex = 115
        Me.btnWynagrodzeniePrzelicz3.Text = "Przelicz"
        Me.btnWynagrodzeniePrzelicz3.UseVisualStyleBackColor = True
        '
        'txtZasiłekUzupełniane3
        '
        Me.txtZasiłekUzupełniane3.Enabled = False
        Me.txtZasiłekUzupełniane3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekUzupełniane3.Location = New System.Drawing.Point(139, 9)
        Me.txtZasiłekUzupełniane3.MaxLength = 8
        Me.txtZasiłekUzupełniane3.Name = "txtZasiłekUzupełniane3"
        Me.txtZasiłekUzupełniane3.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekUzupełniane3.TabIndex = 1
        Me.txtZasiłekUzupełniane3.Text = "0,00"
        Me.txtZasiłekUzupełniane3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzenieUzupełniane3
        '
        Me.txtWynagrodzenieUzupełniane3.Enabled = False
        Me.txtWynagrodzenieUzupełniane3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieUzupełniane3.Location = New System.Drawing.Point(15, 9)
        Me.txtWynagrodzenieUzupełniane3.MaxLength = 8
        Me.txtWynagrodzenieUzupełniane3.Name = "txtWynagrodzenieUzupełniane3"
        Me.txtWynagrodzenieUzupełniane3.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzenieUzupełniane3.TabIndex = 0
        Me.txtWynagrodzenieUzupełniane3.Text = "0,00"
        Me.txtWynagrodzenieUzupełniane3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc2
        '
        Me.grbStałeMiesiąc2.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc2.Controls.Add(Me.btnZasiłekPrzelicz2)
        Me.grbStałeMiesiąc2.Controls.Add(Me.btnWynagrodzeniePrzelicz2)
        Me.grbStałeMiesiąc2.Controls.Add(Me.txtZasiłekUzupełniane2)
        Me.grbStałeMiesiąc2.Controls.Add(Me.txtWynagrodzenieUzupełniane2)
        Me.grbStałeMiesiąc2.Location = New System.Drawing.Point(4, 136)
        Me.grbStałeMiesiąc2.Name = "grbStałeMiesiąc2"
        Me.grbStałeMiesiąc2.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc2.TabIndex = 3
        Me.grbStałeMiesiąc2.TabStop = False
        '
        'btnZasiłekPrzelicz2
        '
        Me.btnZasiłekPrzelicz2.Enabled = False
        Me.btnZasiłekPrzelicz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZasiłekPrzelicz2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnZasiłekPrzelicz2.Location = New System.Drawing.Point(199, 10)
        Me.btnZasiłekPrzelicz2.Name = "btnZasiłekPrzelicz2"
        Me.btnZasiłekPrzelicz2.Size = New System.Drawing.Size(46, 22)
        Me.btnZasiłekPrzelicz2.TabIndex = 116
        Me.btnZasiłekPrzelicz2.Text = "Przelicz"
        Me.btnZasiłekPrzelicz2.UseVisualStyleBackColor = True
        '
        'btnWynagrodzeniePrzelicz2
        '
        Me.btnWynagrodzeniePrzelicz2.Enabled = False
        Me.btnWynagrodzeniePrzelicz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWynagrodzeniePrzelicz2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWynagrodzeniePrzelicz2.Location = New System.Drawing.Point(76, 8)
        Me.btnWynagrodzeniePrzelicz2.Name = "btnWynagrodzeniePrzelicz2"
        Me.btnWynagrodzeniePrzelicz2.Size = New System.Drawing.Size(46, 22)
        Me.btnWynagrodzeniePrzelicz2.TabIndex = 115
        Me.btnWynagrodzeniePrzelicz2.Text = "Przelicz"
        Me.btnWynagrodzeniePrzelicz2.UseVisualStyleBackColor = True
        '
        'txtZasiłekUzupełniane2
        '
        Me.txtZasiłekUzupełniane2.Enabled = False
        Me.txtZasiłekUzupełniane2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekUzupełniane2.Location = New System.Drawing.Point(139, 9)
        Me.txtZasiłekUzupełniane2.MaxLength = 8
        Me.txtZasiłekUzupełniane2.Name = "txtZasiłekUzupełniane2"
        Me.txtZasiłekUzupełniane2.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekUzupełniane2.TabIndex = 1
        Me.txtZasiłekUzupełniane2.Text = "0,00"
        Me.txtZasiłekUzupełniane2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzenieUzupełniane2
        '
        Me.txtWynagrodzenieUzupełniane2.Enabled = False
        Me.txtWynagrodzenieUzupełniane2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieUzupełniane2.Location = New System.Drawing.Point(15, 9)
        Me.txtWynagrodzenieUzupełniane2.MaxLength = 8
        Me.txtWynagrodzenieUzupełniane2.Name = "txtWynagrodzenieUzupełniane2"
        Me.txtWynagrodzenieUzupełniane2.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzenieUzupełniane2.TabIndex = 0
        Me.txtWynagrodzenieUzupełniane2.Text = "0,00"
        Me.txtWynagrodzenieUzupełniane2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc1
        '
        Me.grbStałeMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc1.Controls.Add(Me.btnZasiłekPrzelicz1)
        Me.grbStałeMiesiąc1.Controls.Add(Me.btnWynagrodzeniePrzelicz1)
        Me.grbStałeMiesiąc1.Controls.Add(Me.txtZasiłekUzupełniane1)
        Me.grbStałeMiesiąc1.Controls.Add(Me.txtWynagrodzenieUzupełniane1)
        Me.grbStałeMiesiąc1.Location = New System.Drawing.Point(4, 100)
        Me.grbStałeMiesiąc1.Name = "grbStałeMiesiąc1"
        Me.grbStałeMiesiąc1.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc1.TabIndex = 2
        Me.grbStałeMiesiąc1.TabStop = False
        '
        'btnZasiłekPrzelicz1
        '
        Me.btnZasiłekPrzelicz1.Enabled = False
        Me.btnZasiłekPrzelicz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZasiłekPrzelicz1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnZasiłekPrzelicz1.Location = New System.Drawing.Point(200, 9)
        Me.btnZasiłekPrzelicz1.Name = "btnZasiłekPrzelicz1"
        Me.btnZasiłekPrzelicz1.Size = New System.Drawing.Size(46, 22)
        Me.btnZasiłekPrzelicz1.TabIndex = 114
        Me.btnZasiłekPrzelicz1.Text = "Przelicz"
        Me.btnZasiłekPrzelicz1.UseVisualStyleBackColor = True
        '
        'btnWynagrodzeniePrzelicz1
        '
        Me.btnWynagrodzeniePrzelicz1.Enabled = False
        Me.btnWynagrodzeniePrzelicz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWynagrodzeniePrzelicz1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWynagrodzeniePrzelicz1.Location = New System.Drawing.Point(76, 9)
        Me.btnWynagrodzeniePrzelicz1.Name = "btnWynagrodzeniePrzelicz1"
        Me.btnWynagrodzeniePrzelicz1.Size = New System.Drawing.Size(46, 22)
        Me.btnWynagrodzeniePrzelicz1.TabIndex = 113
        Me.btnWynagrodzeniePrzelicz1.Text = "Przelicz"
        Me.btnWynagrodzeniePrzelicz1.UseVisualStyleBackColor = True
        '
        'txtZasiłekUzupełniane1
        '
        Me.txtZasiłekUzupełniane1.Enabled = False
        Me.txtZasiłekUzupełniane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekUzupełniane1.Location = New System.Drawing.Point(139, 9)
        Me.txtZasiłekUzupełniane1.MaxLength = 8
        Me.txtZasiłekUzupełniane1.Name = "txtZasiłekUzupełniane1"
        Me.txtZasiłekUzupełniane1.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekUzupełniane1.TabIndex = 1
        Me.txtZasiłekUzupełniane1.Text = "0,00"
        Me.txtZasiłekUzupełniane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzenieUzupełniane1
        '
        Me.txtWynagrodzenieUzupełniane1.Enabled = False
        Me.txtWynagrodzenieUzupełniane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieUzupełniane1.Location = New System.Drawing.Point(15, 9)
        Me.txtWynagrodzenieUzupełniane1.MaxLength = 8
        Me.txtWynagrodzenieUzupełniane1.Name = "txtWynagrodzenieUzupełniane1"
        Me.txtWynagrodzenieUzupełniane1.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzenieUzupełniane1.TabIndex = 0
        Me.txtWynagrodzenieUzupełniane1.Text = "0,00"
        Me.txtWynagrodzenieUzupełniane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(1, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(254, 43)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 31)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Kwartalne składniki wynagrodzeń w kwocie brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " &
    " do wyn. chor.                  do zasiłku chor.    "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnWyzerujDane
        '
        Me.btnWyzerujDane.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWyzerujDane.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnWyzerujDane.Location = New System.Drawing.Point(1066, 406)
        Me.btnWyzerujDane.Name = "btnWyzerujDane"
        Me.btnWyzerujDane.Size = New System.Drawing.Size(217, 33)
        Me.btnWyzerujDane.TabIndex = 125
        Me.btnWyzerujDane.Text = "Wyzeruj dane"
        Me.btnWyzerujDane.UseVisualStyleBackColor = True
        '
        'grbProcentMiesiąc1
        '
        Me.grbProcentMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc1.Controls.Add(Me.btnObliczMiesiąc1)
        Me.grbProcentMiesiąc1.Controls.Add(Me.nmrProcent1)
        Me.grbProcentMiesiąc1.Location = New System.Drawing.Point(4, 100)
        Me.grbProcentMiesiąc1.Name = "grbProcentMiesiąc1"
        Me.grbProcentMiesiąc1.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc1.TabIndex = 2
        Me.grbProcentMiesiąc1.TabStop = False
        '
        'btnObliczMiesiąc1
        '
        Me.btnObliczMiesiąc1.Location = New System.Drawing.Point(95, 9)
        Me.btnObliczMiesiąc1.Name = "btnObliczMiesiąc1"
        Me.btnObliczMiesiąc1.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc1.TabIndex = 21
        Me.btnObliczMiesiąc1.Text = "Oblicz"
        Me.btnObliczMiesiąc1.UseVisualStyleBackColor = True
        '
        'nmrProcent1
        '
        Me.nmrProcent1.DecimalPlaces = 2
        Me.nmrProcent1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcent1.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcent1.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcent1.Name = "nmrProcent1"
        Me.nmrProcent1.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcent1.TabIndex = 0
        Me.nmrProcent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcent1.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox30.Controls.Add(Me.Label18)
        Me.GroupBox30.Location = New System.Drawing.Point(1, 20)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(185, 43)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(180, 31)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Kwartalny procent składki potrąconej"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox6.Controls.Add(Me.GroupBox32)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZasiłkówKwartalna)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaWynagrodzeńKwartalna)
        Me.GroupBox6.Controls.Add(Me.GroupBox22)
        Me.GroupBox6.Controls.Add(Me.GroupBox21)
        Me.GroupBox6.Controls.Add(Me.GroupBox20)
        Me.GroupBox6.Controls.Add(Me.GroupBox19)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox6.Location = New System.Drawing.Point(1066, 74)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(217, 312)
        Me.GroupBox6.TabIndex = 124
        Me.GroupBox6.TabStop = False
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox32.Controls.Add(Me.Label111)
        Me.GroupBox32.Location = New System.Drawing.Point(4, 20)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(208, 43)
        Me.GroupBox32.TabIndex = 27
        Me.GroupBox32.TabStop = False
        '
        'Label111
        '
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label111.Location = New System.Drawing.Point(3, 7)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(202, 31)
        Me.Label111.TabIndex = 10
        Me.Label111.Text = "Podstawa świadczeń chorobowych" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wynagrodzenia                 " &
    "   zasiłku"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPodstawaZasiłkówKwartalna
        '
        Me.lblPodstawaZasiłkówKwartalna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZasiłkówKwartalna.Location = New System.Drawing.Point(119, 266)
        Me.lblPodstawaZasiłkówKwartalna.Name = "lblPodstawaZasiłkówKwartalna"
        Me.lblPodstawaZasiłkówKwartalna.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaZasiłkówKwartalna.TabIndex = 26
        Me.lblPodstawaZasiłkówKwartalna.Text = "0,00"
        Me.lblPodstawaZasiłkówKwartalna.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzeńKwartalna
        '
        Me.lblPodstawaWynagrodzeńKwartalna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWynagrodzeńKwartalna.Location = New System.Drawing.Point(26, 266)
        Me.lblPodstawaWynagrodzeńKwartalna.Name = "lblPodstawaWynagrodzeńKwartalna"
        Me.lblPodstawaWynagrodzeńKwartalna.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaWynagrodzeńKwartalna.TabIndex = 25
        Me.lblPodstawaWynagrodzeńKwartalna.Text = "0,00"
        Me.lblPodstawaWynagrodzeńKwartalna.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox22.Controls.Add(Me.lblPodstawaZasiłek4)
        Me.GroupBox22.Controls.Add(Me.lblPodstawaWynagrodzenie4)
        Me.GroupBox22.Location = New System.Drawing.Point(4, 208)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox22.TabIndex = 6
        Me.GroupBox22.TabStop = False
        '
        'lblPodstawaZasiłek4
        '
        Me.lblPodstawaZasiłek4.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaZasiłek4.Name = "lblPodstawaZasiłek4"
        Me.lblPodstawaZasiłek4.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaZasiłek4.TabIndex = 10
        Me.lblPodstawaZasiłek4.Text = "0,00"
        Me.lblPodstawaZasiłek4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenie4
        '
        Me.lblPodstawaWynagrodzenie4.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaWynagrodzenie4.Name = "lblPodstawaWynagrodzenie4"
        Me.lblPodstawaWynagrodzenie4.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaWynagrodzenie4.TabIndex = 9
        Me.lblPodstawaWynagrodzenie4.Text = "0,00"
        Me.lblPodstawaWynagrodzenie4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox21.Controls.Add(Me.lblPodstawaZasiłek3)
        Me.GroupBox21.Controls.Add(Me.lblPodstawaWynagrodzenie3)
        Me.GroupBox21.Location = New System.Drawing.Point(4, 172)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox21.TabIndex = 5
        Me.GroupBox21.TabStop = False
        '
        'lblPodstawaZasiłek3
        '
        Me.lblPodstawaZasiłek3.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaZasiłek3.Name = "lblPodstawaZasiłek3"
        Me.lblPodstawaZasiłek3.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaZasiłek3.TabIndex = 10
        Me.lblPodstawaZasiłek3.Text = "0,00"
        Me.lblPodstawaZasiłek3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenie3
        '
        Me.lblPodstawaWynagrodzenie3.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaWynagrodzenie3.Name = "lblPodstawaWynagrodzenie3"
        Me.lblPodstawaWynagrodzenie3.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaWynagrodzenie3.TabIndex = 9
        Me.lblPodstawaWynagrodzenie3.Text = "0,00"
        Me.lblPodstawaWynagrodzenie3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox20.Controls.Add(Me.lblPodstawaZasiłek2)
        Me.GroupBox20.Controls.Add(Me.lblPodstawaWynagrodzenie2)
        Me.GroupBox20.Location = New System.Drawing.Point(4, 136)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox20.TabIndex = 4
        Me.GroupBox20.TabStop = False
        '
        'lblPodstawaZasiłek2
        '
        Me.lblPodstawaZasiłek2.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaZasiłek2.Name = "lblPodstawaZasiłek2"
        Me.lblPodstawaZasiłek2.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaZasiłek2.TabIndex = 10
        Me.lblPodstawaZasiłek2.Text = "0,00"
        Me.lblPodstawaZasiłek2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenie2
        '
        Me.lblPodstawaWynagrodzenie2.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaWynagrodzenie2.Name = "lblPodstawaWynagrodzenie2"
        Me.lblPodstawaWynagrodzenie2.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaWynagrodzenie2.TabIndex = 9
        Me.lblPodstawaWynagrodzenie2.Text = "0,00"
        Me.lblPodstawaWynagrodzenie2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox19.Controls.Add(Me.lblPodstawaZasiłek1)
        Me.GroupBox19.Controls.Add(Me.lblPodstawaWynagrodzenie1)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        '
        'lblPodstawaZasiłek1
        '
        Me.lblPodstawaZasiłek1.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaZasiłek1.Name = "lblPodstawaZasiłek1"
        Me.lblPodstawaZasiłek1.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaZasiłek1.TabIndex = 10
        Me.lblPodstawaZasiłek1.Text = "0,00"
        Me.lblPodstawaZasiłek1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenie1
        '
        Me.lblPodstawaWynagrodzenie1.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaWynagrodzenie1.Name = "lblPodstawaWynagrodzenie1"
        Me.lblPodstawaWynagrodzenie1.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaWynagrodzenie1.TabIndex = 9
        Me.lblPodstawaWynagrodzenie1.Text = "0,00"
        Me.lblPodstawaWynagrodzenie1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label84.Location = New System.Drawing.Point(1066, 13)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(217, 26)
        Me.Label84.TabIndex = 123
        Me.Label84.Text = "Podstawa świadczeń" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(21, 406)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 0
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(177, 406)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 126
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc4)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc3)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc2)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc1)
        Me.GroupBox3.Controls.Add(Me.GroupBox30)
        Me.GroupBox3.Location = New System.Drawing.Point(866, 74)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 312)
        Me.GroupBox3.TabIndex = 122
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Składki ZUS"
        '
        'grbProcentMiesiąc4
        '
        Me.grbProcentMiesiąc4.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc4.Controls.Add(Me.btnObliczMiesiąc4)
        Me.grbProcentMiesiąc4.Controls.Add(Me.nmrProcent4)
        Me.grbProcentMiesiąc4.Location = New System.Drawing.Point(4, 208)
        Me.grbProcentMiesiąc4.Name = "grbProcentMiesiąc4"
        Me.grbProcentMiesiąc4.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc4.TabIndex = 5
        Me.grbProcentMiesiąc4.TabStop = False
        '
        'btnObliczMiesiąc4
        '
        Me.btnObliczMiesiąc4.Location = New System.Drawing.Point(95, 9)
        Me.btnObliczMiesiąc4.Name = "btnObliczMiesiąc4"
        Me.btnObliczMiesiąc4.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc4.TabIndex = 22
        Me.btnObliczMiesiąc4.Text = "Oblicz"
        Me.btnObliczMiesiąc4.UseVisualStyleBackColor = True
        '
        'nmrProcent4
        '
        Me.nmrProcent4.DecimalPlaces = 2
        Me.nmrProcent4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcent4.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcent4.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcent4.Name = "nmrProcent4"
        Me.nmrProcent4.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcent4.TabIndex = 0
        Me.nmrProcent4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcent4.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc3
        '
        Me.grbProcentMiesiąc3.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc3.Controls.Add(Me.btnObliczMiesiąc3)
        Me.grbProcentMiesiąc3.Controls.Add(Me.nmrProcent3)
        Me.grbProcentMiesiąc3.Location = New System.Drawing.Point(4, 172)
        Me.grbProcentMiesiąc3.Name = "grbProcentMiesiąc3"
        Me.grbProcentMiesiąc3.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc3.TabIndex = 4
        Me.grbProcentMiesiąc3.TabStop = False
        '
        'btnObliczMiesiąc3
        '
        Me.btnObliczMiesiąc3.Location = New System.Drawing.Point(95, 10)
        Me.btnObliczMiesiąc3.Name = "btnObliczMiesiąc3"
        Me.btnObliczMiesiąc3.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc3.TabIndex = 22
        Me.btnObliczMiesiąc3.Text = "Oblicz"
        Me.btnObliczMiesiąc3.UseVisualStyleBackColor = True
        '
        'nmrProcent3
        '
        Me.nmrProcent3.DecimalPlaces = 2
        Me.nmrProcent3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcent3.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcent3.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcent3.Name = "nmrProcent3"
        Me.nmrProcent3.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcent3.TabIndex = 0
        Me.nmrProcent3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcent3.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc2
        '
        Me.grbProcentMiesiąc2.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc2.Controls.Add(Me.btnObliczMiesiąc2)
        Me.grbProcentMiesiąc2.Controls.Add(Me.nmrProcent2)
        Me.grbProcentMiesiąc2.Location = New System.Drawing.Point(4, 136)
        Me.grbProcentMiesiąc2.Name = "grbProcentMiesiąc2"
        Me.grbProcentMiesiąc2.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc2.TabIndex = 3
        Me.grbProcentMiesiąc2.TabStop = False
        '
        'btnObliczMiesiąc2
        '
        Me.btnObliczMiesiąc2.Location = New System.Drawing.Point(95, 8)
        Me.btnObliczMiesiąc2.Name = "btnObliczMiesiąc2"
        Me.btnObliczMiesiąc2.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc2.TabIndex = 22
        Me.btnObliczMiesiąc2.Text = "Oblicz"
        Me.btnObliczMiesiąc2.UseVisualStyleBackColor = True
        '
        'nmrProcent2
        '
        Me.nmrProcent2.DecimalPlaces = 2
        Me.nmrProcent2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcent2.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcent2.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcent2.Name = "nmrProcent2"
        Me.nmrProcent2.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcent2.TabIndex = 0
        Me.nmrProcent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcent2.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(28, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(1015, 28)
        Me.Label53.TabIndex = 117
        Me.Label53.Text = "Ustalenie podstawy świadczeń chorobowych ze składników kwartalnych"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.lblKomunikatIlośćDni)
        Me.GroupBox1.Controls.Add(Me.lblIlośćMiesięcyDoŚredniej)
        Me.GroupBox1.Controls.Add(Me.btnPrzywróćDomyślne)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.btnZmieńDniPracy)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(297, 312)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dane dotyczące kwartałów"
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
        'lblIlośćMiesięcyDoŚredniej
        '
        Me.lblIlośćMiesięcyDoŚredniej.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniej.Location = New System.Drawing.Point(109, 266)
        Me.lblIlośćMiesięcyDoŚredniej.Name = "lblIlośćMiesięcyDoŚredniej"
        Me.lblIlośćMiesięcyDoŚredniej.Size = New System.Drawing.Size(30, 20)
        Me.lblIlośćMiesięcyDoŚredniej.TabIndex = 22
        Me.lblIlośćMiesięcyDoŚredniej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPrzywróćDomyślne
        '
        Me.btnPrzywróćDomyślne.Enabled = False
        Me.btnPrzywróćDomyślne.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzywróćDomyślne.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzywróćDomyślne.Location = New System.Drawing.Point(172, 65)
        Me.btnPrzywróćDomyślne.Name = "btnPrzywróćDomyślne"
        Me.btnPrzywróćDomyślne.Size = New System.Drawing.Size(56, 33)
        Me.btnPrzywróćDomyślne.TabIndex = 110
        Me.btnPrzywróćDomyślne.Text = "Przywróć domyślne"
        Me.btnPrzywróćDomyślne.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 55)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Ilość miesięcy przyjęta do podstawy świadczeń:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.lblMiesięcy1)
        Me.GroupBox7.Controls.Add(Me.txtMiałPrzepracowaćKwartał1)
        Me.GroupBox7.Controls.Add(Me.txtPrzepracował1)
        Me.GroupBox7.Controls.Add(Me.lblKwartał1)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 100)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox7.Size = New System.Drawing.Size(288, 32)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'lblMiesięcy1
        '
        Me.lblMiesięcy1.Location = New System.Drawing.Point(97, 8)
        Me.lblMiesięcy1.Name = "lblMiesięcy1"
        Me.lblMiesięcy1.Size = New System.Drawing.Size(59, 21)
        Me.lblMiesięcy1.TabIndex = 6
        Me.lblMiesięcy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMiałPrzepracowaćKwartał1
        '
        Me.txtMiałPrzepracowaćKwartał1.Enabled = False
        Me.txtMiałPrzepracowaćKwartał1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćKwartał1.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćKwartał1.MaxLength = 2
        Me.txtMiałPrzepracowaćKwartał1.Name = "txtMiałPrzepracowaćKwartał1"
        Me.txtMiałPrzepracowaćKwartał1.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćKwartał1.TabIndex = 5
        Me.txtMiałPrzepracowaćKwartał1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracował1
        '
        Me.txtPrzepracował1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracował1.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracował1.MaxLength = 2
        Me.txtPrzepracował1.Name = "txtPrzepracował1"
        Me.txtPrzepracował1.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracował1.TabIndex = 0
        Me.txtPrzepracował1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKwartał1
        '
        Me.lblKwartał1.Location = New System.Drawing.Point(4, 9)
        Me.lblKwartał1.Name = "lblKwartał1"
        Me.lblKwartał1.Size = New System.Drawing.Size(96, 16)
        Me.lblKwartał1.TabIndex = 0
        Me.lblKwartał1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnZmieńDniPracy
        '
        Me.btnZmieńDniPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZmieńDniPracy.Location = New System.Drawing.Point(237, 65)
        Me.btnZmieńDniPracy.Name = "btnZmieńDniPracy"
        Me.btnZmieńDniPracy.Size = New System.Drawing.Size(56, 33)
        Me.btnZmieńDniPracy.TabIndex = 20
        Me.btnZmieńDniPracy.Text = "Zmień" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "domyślne"
        Me.btnZmieńDniPracy.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 43)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(100, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 31)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Ilość" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "miesięcy"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kwartał / Rok"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Controls.Add(Me.lblMiesięcy4)
        Me.GroupBox10.Controls.Add(Me.txtMiałPrzepracowaćKwartał4)
        Me.GroupBox10.Controls.Add(Me.txtPrzepracował4)
        Me.GroupBox10.Controls.Add(Me.lblKwartał4)
        Me.GroupBox10.Location = New System.Drawing.Point(5, 208)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox10.Size = New System.Drawing.Size(287, 32)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        '
        'lblMiesięcy4
        '
        Me.lblMiesięcy4.Location = New System.Drawing.Point(97, 8)
        Me.lblMiesięcy4.Name = "lblMiesięcy4"
        Me.lblMiesięcy4.Size = New System.Drawing.Size(59, 21)
        Me.lblMiesięcy4.TabIndex = 7
        Me.lblMiesięcy4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMiałPrzepracowaćKwartał4
        '
        Me.txtMiałPrzepracowaćKwartał4.Enabled = False
        Me.txtMiałPrzepracowaćKwartał4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćKwartał4.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćKwartał4.MaxLength = 2
        Me.txtMiałPrzepracowaćKwartał4.Name = "txtMiałPrzepracowaćKwartał4"
        Me.txtMiałPrzepracowaćKwartał4.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćKwartał4.TabIndex = 5
        Me.txtMiałPrzepracowaćKwartał4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracował4
        '
        Me.txtPrzepracował4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracował4.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracował4.MaxLength = 2
        Me.txtPrzepracował4.Name = "txtPrzepracował4"
        Me.txtPrzepracował4.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracował4.TabIndex = 0
        Me.txtPrzepracował4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKwartał4
        '
        Me.lblKwartał4.Location = New System.Drawing.Point(4, 9)
        Me.lblKwartał4.Name = "lblKwartał4"
        Me.lblKwartał4.Size = New System.Drawing.Size(96, 16)
        Me.lblKwartał4.TabIndex = 0
        Me.lblKwartał4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.lblMiesięcy3)
        Me.GroupBox9.Controls.Add(Me.txtMiałPrzepracowaćKwartał3)
        Me.GroupBox9.Controls.Add(Me.txtPrzepracował3)
        Me.GroupBox9.Controls.Add(Me.lblKwartał3)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 172)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox9.Size = New System.Drawing.Size(287, 32)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        '
        'lblMiesięcy3
        '
        Me.lblMiesięcy3.Location = New System.Drawing.Point(97, 10)
        Me.lblMiesięcy3.Name = "lblMiesięcy3"
        Me.lblMiesięcy3.Size = New System.Drawing.Size(59, 21)
        Me.lblMiesięcy3.TabIndex = 7
        Me.lblMiesięcy3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMiałPrzepracowaćKwartał3
        '
        Me.txtMiałPrzepracowaćKwartał3.Enabled = False
        Me.txtMiałPrzepracowaćKwartał3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćKwartał3.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćKwartał3.MaxLength = 2
        Me.txtMiałPrzepracowaćKwartał3.Name = "txtMiałPrzepracowaćKwartał3"
        Me.txtMiałPrzepracowaćKwartał3.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćKwartał3.TabIndex = 5
        Me.txtMiałPrzepracowaćKwartał3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracował3
        '
        Me.txtPrzepracował3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracował3.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracował3.MaxLength = 2
        Me.txtPrzepracował3.Name = "txtPrzepracował3"
        Me.txtPrzepracował3.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracował3.TabIndex = 0
        Me.txtPrzepracował3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKwartał3
        '
        Me.lblKwartał3.Location = New System.Drawing.Point(4, 9)
        Me.lblKwartał3.Name = "lblKwartał3"
        Me.lblKwartał3.Size = New System.Drawing.Size(96, 16)
        Me.lblKwartał3.TabIndex = 0
        Me.lblKwartał3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.lblMiesięcy2)
        Me.GroupBox8.Controls.Add(Me.txtMiałPrzepracowaćKwartał2)
        Me.GroupBox8.Controls.Add(Me.txtPrzepracował2)
        Me.GroupBox8.Controls.Add(Me.lblKwartał2)
        Me.GroupBox8.Location = New System.Drawing.Point(5, 136)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.Size = New System.Drawing.Size(287, 32)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        '
        'lblMiesięcy2
        '
        Me.lblMiesięcy2.Location = New System.Drawing.Point(97, 10)
        Me.lblMiesięcy2.Name = "lblMiesięcy2"
        Me.lblMiesięcy2.Size = New System.Drawing.Size(59, 21)
        Me.lblMiesięcy2.TabIndex = 7
        Me.lblMiesięcy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMiałPrzepracowaćKwartał2
        '
        Me.txtMiałPrzepracowaćKwartał2.Enabled = False
        Me.txtMiałPrzepracowaćKwartał2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćKwartał2.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćKwartał2.MaxLength = 2
        Me.txtMiałPrzepracowaćKwartał2.Name = "txtMiałPrzepracowaćKwartał2"
        Me.txtMiałPrzepracowaćKwartał2.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćKwartał2.TabIndex = 5
        Me.txtMiałPrzepracowaćKwartał2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracował2
        '
        Me.txtPrzepracował2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracował2.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracował2.MaxLength = 2
        Me.txtPrzepracował2.Name = "txtPrzepracował2"
        Me.txtPrzepracował2.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracował2.TabIndex = 0
        Me.txtPrzepracował2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKwartał2
        '
        Me.lblKwartał2.Location = New System.Drawing.Point(4, 9)
        Me.lblKwartał2.Name = "lblKwartał2"
        Me.lblKwartał2.Size = New System.Drawing.Size(96, 16)
        Me.lblKwartał2.TabIndex = 0
        Me.lblKwartał2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox11.Controls.Add(Me.btnPrzepisz2)
        Me.GroupBox11.Controls.Add(Me.lblSumaZasiłekPrzyjmowany)
        Me.GroupBox11.Controls.Add(Me.lblSumaWynagrodzeniePrzyjmowane)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Controls.Add(Me.GroupBox15)
        Me.GroupBox11.Controls.Add(Me.GroupBox16)
        Me.GroupBox11.Location = New System.Drawing.Point(598, 74)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(256, 312)
        Me.GroupBox11.TabIndex = 128
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Składniki przyjmowane w kwotach wypłaconych"
        '
        'btnPrzepisz2
        '
        Me.btnPrzepisz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepisz2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepisz2.Location = New System.Drawing.Point(96, 65)
        Me.btnPrzepisz2.Name = "btnPrzepisz2"
        Me.btnPrzepisz2.Size = New System.Drawing.Size(64, 33)
        Me.btnPrzepisz2.TabIndex = 112
        Me.btnPrzepisz2.Text = "Przepisz"
        Me.btnPrzepisz2.UseVisualStyleBackColor = True
        '
        'lblSumaZasiłekPrzyjmowany
        '
        Me.lblSumaZasiłekPrzyjmowany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZasiłekPrzyjmowany.Location = New System.Drawing.Point(155, 266)
        Me.lblSumaZasiłekPrzyjmowany.Name = "lblSumaZasiłekPrzyjmowany"
        Me.lblSumaZasiłekPrzyjmowany.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaZasiłekPrzyjmowany.TabIndex = 24
        Me.lblSumaZasiłekPrzyjmowany.Text = "0,00"
        Me.lblSumaZasiłekPrzyjmowany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaWynagrodzeniePrzyjmowane
        '
        Me.lblSumaWynagrodzeniePrzyjmowane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaWynagrodzeniePrzyjmowane.Location = New System.Drawing.Point(20, 266)
        Me.lblSumaWynagrodzeniePrzyjmowane.Name = "lblSumaWynagrodzeniePrzyjmowane"
        Me.lblSumaWynagrodzeniePrzyjmowane.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaWynagrodzeniePrzyjmowane.TabIndex = 23
        Me.lblSumaWynagrodzeniePrzyjmowane.Text = "0,00"
        Me.lblSumaWynagrodzeniePrzyjmowane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox12.Controls.Add(Me.txtZasiłekPrzyjmowane4)
        Me.GroupBox12.Controls.Add(Me.txtWynagrodzeniePrzyjmowane4)
        Me.GroupBox12.Location = New System.Drawing.Point(4, 208)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(249, 32)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        '
        'txtZasiłekPrzyjmowane4
        '
        Me.txtZasiłekPrzyjmowane4.Enabled = False
        Me.txtZasiłekPrzyjmowane4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekPrzyjmowane4.Location = New System.Drawing.Point(164, 9)
        Me.txtZasiłekPrzyjmowane4.MaxLength = 8
        Me.txtZasiłekPrzyjmowane4.Name = "txtZasiłekPrzyjmowane4"
        Me.txtZasiłekPrzyjmowane4.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekPrzyjmowane4.TabIndex = 1
        Me.txtZasiłekPrzyjmowane4.Text = "0,00"
        Me.txtZasiłekPrzyjmowane4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzeniePrzyjmowane4
        '
        Me.txtWynagrodzeniePrzyjmowane4.Enabled = False
        Me.txtWynagrodzeniePrzyjmowane4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzeniePrzyjmowane4.Location = New System.Drawing.Point(29, 9)
        Me.txtWynagrodzeniePrzyjmowane4.MaxLength = 8
        Me.txtWynagrodzeniePrzyjmowane4.Name = "txtWynagrodzeniePrzyjmowane4"
        Me.txtWynagrodzeniePrzyjmowane4.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzeniePrzyjmowane4.TabIndex = 0
        Me.txtWynagrodzeniePrzyjmowane4.Text = "0,00"
        Me.txtWynagrodzeniePrzyjmowane4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox13.Controls.Add(Me.txtZasiłekPrzyjmowane3)
        Me.GroupBox13.Controls.Add(Me.txtWynagrodzeniePrzyjmowane3)
        Me.GroupBox13.Location = New System.Drawing.Point(4, 172)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(249, 32)
        Me.GroupBox13.TabIndex = 4
        Me.GroupBox13.TabStop = False
        '
        'txtZasiłekPrzyjmowane3
        '
        Me.txtZasiłekPrzyjmowane3.Enabled = False
        Me.txtZasiłekPrzyjmowane3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekPrzyjmowane3.Location = New System.Drawing.Point(164, 9)
        Me.txtZasiłekPrzyjmowane3.MaxLength = 8
        Me.txtZasiłekPrzyjmowane3.Name = "txtZasiłekPrzyjmowane3"
        Me.txtZasiłekPrzyjmowane3.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekPrzyjmowane3.TabIndex = 1
        Me.txtZasiłekPrzyjmowane3.Text = "0,00"
        Me.txtZasiłekPrzyjmowane3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzeniePrzyjmowane3
        '
        Me.txtWynagrodzeniePrzyjmowane3.Enabled = False
        Me.txtWynagrodzeniePrzyjmowane3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzeniePrzyjmowane3.Location = New System.Drawing.Point(29, 9)
        Me.txtWynagrodzeniePrzyjmowane3.MaxLength = 8
        Me.txtWynagrodzeniePrzyjmowane3.Name = "txtWynagrodzeniePrzyjmowane3"
        Me.txtWynagrodzeniePrzyjmowane3.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzeniePrzyjmowane3.TabIndex = 0
        Me.txtWynagrodzeniePrzyjmowane3.Text = "0,00"
        Me.txtWynagrodzeniePrzyjmowane3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox14.Controls.Add(Me.txtZasiłekPrzyjmowane2)
        Me.GroupBox14.Controls.Add(Me.txtWynagrodzeniePrzyjmowane2)
        Me.GroupBox14.Location = New System.Drawing.Point(4, 136)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(249, 32)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        '
        'txtZasiłekPrzyjmowane2
        '
        Me.txtZasiłekPrzyjmowane2.Enabled = False
        Me.txtZasiłekPrzyjmowane2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekPrzyjmowane2.Location = New System.Drawing.Point(164, 9)
        Me.txtZasiłekPrzyjmowane2.MaxLength = 8
        Me.txtZasiłekPrzyjmowane2.Name = "txtZasiłekPrzyjmowane2"
        Me.txtZasiłekPrzyjmowane2.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekPrzyjmowane2.TabIndex = 1
        Me.txtZasiłekPrzyjmowane2.Text = "0,00"
        Me.txtZasiłekPrzyjmowane2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzeniePrzyjmowane2
        '
        Me.txtWynagrodzeniePrzyjmowane2.Enabled = False
        Me.txtWynagrodzeniePrzyjmowane2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzeniePrzyjmowane2.Location = New System.Drawing.Point(29, 9)
        Me.txtWynagrodzeniePrzyjmowane2.MaxLength = 8
        Me.txtWynagrodzeniePrzyjmowane2.Name = "txtWynagrodzeniePrzyjmowane2"
        Me.txtWynagrodzeniePrzyjmowane2.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzeniePrzyjmowane2.TabIndex = 0
        Me.txtWynagrodzeniePrzyjmowane2.Text = "0,00"
        Me.txtWynagrodzeniePrzyjmowane2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox15.Controls.Add(Me.txtZasiłekPrzyjmowane1)
        Me.GroupBox15.Controls.Add(Me.txtWynagrodzeniePrzyjmowane1)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(249, 32)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        '
        'txtZasiłekPrzyjmowane1
        '
        Me.txtZasiłekPrzyjmowane1.Enabled = False
        Me.txtZasiłekPrzyjmowane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekPrzyjmowane1.Location = New System.Drawing.Point(164, 9)
        Me.txtZasiłekPrzyjmowane1.MaxLength = 8
        Me.txtZasiłekPrzyjmowane1.Name = "txtZasiłekPrzyjmowane1"
        Me.txtZasiłekPrzyjmowane1.Size = New System.Drawing.Size(58, 20)
        Me.txtZasiłekPrzyjmowane1.TabIndex = 1
        Me.txtZasiłekPrzyjmowane1.Text = "0,00"
        Me.txtZasiłekPrzyjmowane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzeniePrzyjmowane1
        '
        Me.txtWynagrodzeniePrzyjmowane1.Enabled = False
        Me.txtWynagrodzeniePrzyjmowane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzeniePrzyjmowane1.Location = New System.Drawing.Point(29, 9)
        Me.txtWynagrodzeniePrzyjmowane1.MaxLength = 8
        Me.txtWynagrodzeniePrzyjmowane1.Name = "txtWynagrodzeniePrzyjmowane1"
        Me.txtWynagrodzeniePrzyjmowane1.Size = New System.Drawing.Size(58, 20)
        Me.txtWynagrodzeniePrzyjmowane1.TabIndex = 0
        Me.txtWynagrodzeniePrzyjmowane1.Text = "0,00"
        Me.txtWynagrodzeniePrzyjmowane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox16.Controls.Add(Me.Label8)
        Me.GroupBox16.Location = New System.Drawing.Point(1, 20)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(254, 43)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(247, 31)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Kwartalne składniki wynagrodzeń w kwocie brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " &
    " do wyn. chor.                  do zasiłku chor.    "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataZatrudnieniaPracownikaText
        '
        Me.lblDataZatrudnieniaPracownikaText.AutoSize = True
        Me.lblDataZatrudnieniaPracownikaText.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblDataZatrudnieniaPracownikaText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDataZatrudnieniaPracownikaText.Location = New System.Drawing.Point(23, 48)
        Me.lblDataZatrudnieniaPracownikaText.Name = "lblDataZatrudnieniaPracownikaText"
        Me.lblDataZatrudnieniaPracownikaText.Size = New System.Drawing.Size(155, 15)
        Me.lblDataZatrudnieniaPracownikaText.TabIndex = 1
        Me.lblDataZatrudnieniaPracownikaText.Text = "Pracownik zatrudniony "
        '
        'frmSkładnikiKwartalne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1304, 458)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblDataZatrudnieniaPracownikaText)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnWyzerujDane)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label53)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSkładnikiKwartalne"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podstawa świadczeń chorobowych - składniki kwartalne"
        Me.GroupBox2.ResumeLayout(False)
        Me.grbStałeMiesiąc4.ResumeLayout(False)
        Me.grbStałeMiesiąc4.PerformLayout()
        Me.grbStałeMiesiąc3.ResumeLayout(False)
        Me.grbStałeMiesiąc3.PerformLayout()
        Me.grbStałeMiesiąc2.ResumeLayout(False)
        Me.grbStałeMiesiąc2.PerformLayout()
        Me.grbStałeMiesiąc1.ResumeLayout(False)
        Me.grbStałeMiesiąc1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.grbProcentMiesiąc1.ResumeLayout(False)
        CType(Me.nmrProcent1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grbProcentMiesiąc4.ResumeLayout(False)
        CType(Me.nmrProcent4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc3.ResumeLayout(False)
        CType(Me.nmrProcent3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc2.ResumeLayout(False)
        CType(Me.nmrProcent2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
