Partial Class frmWynagrodzenieZaBM
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy. 
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtInneLPOskładkowaneOpodatkowane = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtInneLPOskładkowane = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtInneLPOpodatkowane = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtInnePotrącane = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtInneNiepotrącane = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPremieNiepotrącane = New System.Windows.Forms.TextBox()
        Me.txtPremiePotrącane = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtWynagrodzenieNiepotrącane = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtWynagrodzeniePotrącane = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chbInneOskładkowaneOpodatkowane = New System.Windows.Forms.CheckBox()
        Me.chbInneOpodatkowane = New System.Windows.Forms.CheckBox()
        Me.chbInneOskładkowane = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chbNiepotrącaneInnePotrącane = New System.Windows.Forms.CheckBox()
        Me.chbNiepotrącanePremiePotrącane = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chbInneNiepotrącane = New System.Windows.Forms.CheckBox()
        Me.chbInnePotrącane = New System.Windows.Forms.CheckBox()
        Me.chbPremieNiepotrącane = New System.Windows.Forms.CheckBox()
        Me.chbPremiePotrącane = New System.Windows.Forms.CheckBox()
        Me.rdbWybór31 = New System.Windows.Forms.RadioButton()
        Me.rdbWybór30 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblLiczbaDniDoPrzepracowania = New System.Windows.Forms.Label()
        Me.lblLiczbaDniChoroby = New System.Windows.Forms.Label()
        Me.txtLiczbaGodzinDoPrzepracowania = New System.Windows.Forms.TextBox()
        Me.txtLiczbaGodzNieobecności = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblPotrąceniaNiezasiłkowe = New System.Windows.Forms.Label()
        Me.lblPotrąceniaZasiłkowe = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnZobaczWyliczenie = New System.Windows.Forms.Button()
        Me.lblWynagrodzenie = New System.Windows.Forms.Label()
        Me.lblTekstWynagrodzenie = New System.Windows.Forms.Label()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblOkresRozliczeniowyRok = New System.Windows.Forms.Label()
        Me.lblOkresRozliczeniowyMiesiąc = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnJedenDzieńPracy = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtWynagrodzebnieZa31Dzień = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        'Label53
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(327, 9)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(480, 28)
        Me.Label53.TabIndex = 102
        Me.Label53.Text = "Ustalenie wynagrodzenia za bieżący miesiąc"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btnZapiszZamknij
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(20, 644)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 110
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtInneLPOskładkowaneOpodatkowane)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtInneLPOskładkowane)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtInneLPOpodatkowane)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtInnePotrącane)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtInneNiepotrącane)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtPremieNiepotrącane)
        Me.GroupBox1.Controls.Add(Me.txtPremiePotrącane)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtWynagrodzenieNiepotrącane)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtWynagrodzeniePotrącane)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(713, 492)
        Me.GroupBox1.TabIndex = 111
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Składniki LP"
        'Label19
        Me.Label19.Location = New System.Drawing.Point(546, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 31)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Potrącane" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "niezasiłkowo"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'txtInneLPOskładkowaneOpodatkowane
        Me.txtInneLPOskładkowaneOpodatkowane.Location = New System.Drawing.Point(438, 453)
        Me.txtInneLPOskładkowaneOpodatkowane.MaxLength = 8
        Me.txtInneLPOskładkowaneOpodatkowane.Name = "txtInneLPOskładkowaneOpodatkowane"
        Me.txtInneLPOskładkowaneOpodatkowane.Size = New System.Drawing.Size(100, 20)
        Me.txtInneLPOskładkowaneOpodatkowane.TabIndex = 8
        Me.txtInneLPOskładkowaneOpodatkowane.Text = "0,00"
        Me.txtInneLPOskładkowaneOpodatkowane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label15
        Me.Label15.Location = New System.Drawing.Point(24, 453)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(399, 31)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające oskładkowaniu i opodatk" & _
    "owaniu na zasadach ogólnych:"
        'txtInneLPOskładkowane
        Me.txtInneLPOskładkowane.Location = New System.Drawing.Point(438, 363)
        Me.txtInneLPOskładkowane.MaxLength = 8
        Me.txtInneLPOskładkowane.Name = "txtInneLPOskładkowane"
        Me.txtInneLPOskładkowane.Size = New System.Drawing.Size(100, 20)
        Me.txtInneLPOskładkowane.TabIndex = 6
        Me.txtInneLPOskładkowane.Text = "0,00"
        Me.txtInneLPOskładkowane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label12
        Me.Label12.Location = New System.Drawing.Point(24, 363)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(399, 31)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające tylko oskładkowaniu:"
        'txtInneLPOpodatkowane
        Me.txtInneLPOpodatkowane.Location = New System.Drawing.Point(438, 408)
        Me.txtInneLPOpodatkowane.MaxLength = 8
        Me.txtInneLPOpodatkowane.Name = "txtInneLPOpodatkowane"
        Me.txtInneLPOpodatkowane.Size = New System.Drawing.Size(100, 20)
        Me.txtInneLPOpodatkowane.TabIndex = 7
        Me.txtInneLPOpodatkowane.Text = "0,00"
        Me.txtInneLPOpodatkowane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label14
        Me.Label14.Location = New System.Drawing.Point(24, 408)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(399, 31)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające tylko opodatkowaniu na " & _
    "zasadach ogólnych:"
        'txtInnePotrącane
        Me.txtInnePotrącane.Location = New System.Drawing.Point(438, 243)
        Me.txtInnePotrącane.MaxLength = 8
        Me.txtInnePotrącane.Name = "txtInnePotrącane"
        Me.txtInnePotrącane.Size = New System.Drawing.Size(100, 20)
        Me.txtInnePotrącane.TabIndex = 4
        Me.txtInnePotrącane.Text = "0,00"
        Me.txtInnePotrącane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label13
        Me.Label13.Location = New System.Drawing.Point(24, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(399, 31)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Inne składniki wynagrodzeń - podlegające potrąceniu za dni nieobecności spowodowa" & _
    "nej chorobą:"
        'txtInneNiepotrącane
        Me.txtInneNiepotrącane.Location = New System.Drawing.Point(438, 288)
        Me.txtInneNiepotrącane.MaxLength = 8
        Me.txtInneNiepotrącane.Name = "txtInneNiepotrącane"
        Me.txtInneNiepotrącane.Size = New System.Drawing.Size(100, 20)
        Me.txtInneNiepotrącane.TabIndex = 5
        Me.txtInneNiepotrącane.Text = "0,00"
        Me.txtInneNiepotrącane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label11
        Me.Label11.Location = New System.Drawing.Point(24, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(399, 31)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Inne składniki wynagrodzeń - niepodlegające potrąceniu za dni nieobecności spowod" & _
    "owanej chorobą:"
        'txtPremieNiepotrącane
        Me.txtPremieNiepotrącane.Location = New System.Drawing.Point(438, 198)
        Me.txtPremieNiepotrącane.MaxLength = 8
        Me.txtPremieNiepotrącane.Name = "txtPremieNiepotrącane"
        Me.txtPremieNiepotrącane.Size = New System.Drawing.Size(100, 20)
        Me.txtPremieNiepotrącane.TabIndex = 3
        Me.txtPremieNiepotrącane.Text = "0,00"
        Me.txtPremieNiepotrącane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtPremiePotrącane
        Me.txtPremiePotrącane.Location = New System.Drawing.Point(438, 153)
        Me.txtPremiePotrącane.MaxLength = 8
        Me.txtPremiePotrącane.Name = "txtPremiePotrącane"
        Me.txtPremiePotrącane.Size = New System.Drawing.Size(100, 20)
        Me.txtPremiePotrącane.TabIndex = 2
        Me.txtPremiePotrącane.Text = "0,00"
        Me.txtPremiePotrącane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label4
        Me.Label4.Location = New System.Drawing.Point(24, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(399, 31)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Wynagrodzenie zasadnicze - niepodlegające potrąceniu za dni nieobecności spowodow" & _
    "anej chorobą (np. rozliczane systemem roboczogodzin czy akordowym):"
        'Label3
        Me.Label3.Location = New System.Drawing.Point(24, 198)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(399, 31)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Premie wypłacane w kwocie stałej - niepodlegające potrąceniu za dni nieobecności " & _
    "spowodowanej chorobą:"
        'txtWynagrodzenieNiepotrącane
        Me.txtWynagrodzenieNiepotrącane.Location = New System.Drawing.Point(438, 108)
        Me.txtWynagrodzenieNiepotrącane.MaxLength = 8
        Me.txtWynagrodzenieNiepotrącane.Name = "txtWynagrodzenieNiepotrącane"
        Me.txtWynagrodzenieNiepotrącane.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzenieNiepotrącane.TabIndex = 1
        Me.txtWynagrodzenieNiepotrącane.Text = "0,00"
        Me.txtWynagrodzenieNiepotrącane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label2
        Me.Label2.Location = New System.Drawing.Point(24, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(399, 31)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Premie - podlegające potrąceniu za dni nieobecności spowodowanej chorobą:"
        'txtWynagrodzeniePotrącane
        Me.txtWynagrodzeniePotrącane.Location = New System.Drawing.Point(438, 63)
        Me.txtWynagrodzeniePotrącane.MaxLength = 8
        Me.txtWynagrodzeniePotrącane.Name = "txtWynagrodzeniePotrącane"
        Me.txtWynagrodzeniePotrącane.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzeniePotrącane.TabIndex = 0
        Me.txtWynagrodzeniePotrącane.Text = "0,00"
        Me.txtWynagrodzeniePotrącane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label1
        Me.Label1.Location = New System.Drawing.Point(24, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(399, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Wynagrodzenie zasadnicze stałe - podlegające potrąceniu za dni nieobecności spowo" & _
    "dowanej chorobą:"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Location = New System.Drawing.Point(0, 322)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(644, 169)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        'Label17
        Me.Label17.Location = New System.Drawing.Point(546, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 17)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Wypłacane w LP"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.chbInneOskładkowaneOpodatkowane)
        Me.GroupBox9.Controls.Add(Me.chbInneOpodatkowane)
        Me.GroupBox9.Controls.Add(Me.chbInneOskładkowane)
        Me.GroupBox9.Location = New System.Drawing.Point(544, 0)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(168, 169)
        Me.GroupBox9.TabIndex = 25
        Me.GroupBox9.TabStop = False
        'chbInneOskładkowaneOpodatkowane
        Me.chbInneOskładkowaneOpodatkowane.AutoSize = True
        Me.chbInneOskładkowaneOpodatkowane.Location = New System.Drawing.Point(35, 134)
        Me.chbInneOskładkowaneOpodatkowane.Name = "chbInneOskładkowaneOpodatkowane"
        Me.chbInneOskładkowaneOpodatkowane.Size = New System.Drawing.Size(15, 14)
        Me.chbInneOskładkowaneOpodatkowane.TabIndex = 3
        Me.chbInneOskładkowaneOpodatkowane.UseVisualStyleBackColor = True
        'chbInneOpodatkowane
        Me.chbInneOpodatkowane.AutoSize = True
        Me.chbInneOpodatkowane.Location = New System.Drawing.Point(35, 89)
        Me.chbInneOpodatkowane.Name = "chbInneOpodatkowane"
        Me.chbInneOpodatkowane.Size = New System.Drawing.Size(15, 14)
        Me.chbInneOpodatkowane.TabIndex = 2
        Me.chbInneOpodatkowane.UseVisualStyleBackColor = True
        'chbInneOskładkowane
        Me.chbInneOskładkowane.AutoSize = True
        Me.chbInneOskładkowane.Location = New System.Drawing.Point(35, 44)
        Me.chbInneOskładkowane.Name = "chbInneOskładkowane"
        Me.chbInneOskładkowane.Size = New System.Drawing.Size(15, 14)
        Me.chbInneOskładkowane.TabIndex = 1
        Me.chbInneOskładkowane.UseVisualStyleBackColor = True
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.chbNiepotrącaneInnePotrącane)
        Me.GroupBox8.Controls.Add(Me.chbNiepotrącanePremiePotrącane)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.chbInneNiepotrącane)
        Me.GroupBox8.Controls.Add(Me.chbInnePotrącane)
        Me.GroupBox8.Controls.Add(Me.chbPremieNiepotrącane)
        Me.GroupBox8.Controls.Add(Me.chbPremiePotrącane)
        Me.GroupBox8.Location = New System.Drawing.Point(544, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(169, 330)
        Me.GroupBox8.TabIndex = 24
        Me.GroupBox8.TabStop = False
        'chbNiepotrącaneInnePotrącane
        Me.chbNiepotrącaneInnePotrącane.AutoSize = True
        Me.chbNiepotrącaneInnePotrącane.Location = New System.Drawing.Point(113, 246)
        Me.chbNiepotrącaneInnePotrącane.Name = "chbNiepotrącaneInnePotrącane"
        Me.chbNiepotrącaneInnePotrącane.Size = New System.Drawing.Size(15, 14)
        Me.chbNiepotrącaneInnePotrącane.TabIndex = 27
        Me.chbNiepotrącaneInnePotrącane.UseVisualStyleBackColor = True
        'chbNiepotrącanePremiePotrącane
        Me.chbNiepotrącanePremiePotrącane.AutoSize = True
        Me.chbNiepotrącanePremiePotrącane.Location = New System.Drawing.Point(113, 156)
        Me.chbNiepotrącanePremiePotrącane.Name = "chbNiepotrącanePremiePotrącane"
        Me.chbNiepotrącanePremiePotrącane.Size = New System.Drawing.Size(15, 14)
        Me.chbNiepotrącanePremiePotrącane.TabIndex = 25
        Me.chbNiepotrącanePremiePotrącane.UseVisualStyleBackColor = True
        'Label20
        Me.Label20.Location = New System.Drawing.Point(81, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(81, 31)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Niepotrącane" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "za czas zasiłku"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'chbInneNiepotrącane
        Me.chbInneNiepotrącane.AutoSize = True
        Me.chbInneNiepotrącane.Location = New System.Drawing.Point(35, 291)
        Me.chbInneNiepotrącane.Name = "chbInneNiepotrącane"
        Me.chbInneNiepotrącane.Size = New System.Drawing.Size(15, 14)
        Me.chbInneNiepotrącane.TabIndex = 3
        Me.chbInneNiepotrącane.UseVisualStyleBackColor = True
        'chbInnePotrącane
        Me.chbInnePotrącane.AutoSize = True
        Me.chbInnePotrącane.Checked = True
        Me.chbInnePotrącane.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbInnePotrącane.Location = New System.Drawing.Point(35, 246)
        Me.chbInnePotrącane.Name = "chbInnePotrącane"
        Me.chbInnePotrącane.Size = New System.Drawing.Size(15, 14)
        Me.chbInnePotrącane.TabIndex = 2
        Me.chbInnePotrącane.UseVisualStyleBackColor = True
        'chbPremieNiepotrącane
        Me.chbPremieNiepotrącane.AutoSize = True
        Me.chbPremieNiepotrącane.Location = New System.Drawing.Point(35, 201)
        Me.chbPremieNiepotrącane.Name = "chbPremieNiepotrącane"
        Me.chbPremieNiepotrącane.Size = New System.Drawing.Size(15, 14)
        Me.chbPremieNiepotrącane.TabIndex = 1
        Me.chbPremieNiepotrącane.UseVisualStyleBackColor = True
        'chbPremiePotrącane
        Me.chbPremiePotrącane.AutoSize = True
        Me.chbPremiePotrącane.Checked = True
        Me.chbPremiePotrącane.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbPremiePotrącane.Location = New System.Drawing.Point(35, 156)
        Me.chbPremiePotrącane.Name = "chbPremiePotrącane"
        Me.chbPremiePotrącane.Size = New System.Drawing.Size(15, 14)
        Me.chbPremiePotrącane.TabIndex = 0
        Me.chbPremiePotrącane.UseVisualStyleBackColor = True
        'rdbWybór31
        Me.rdbWybór31.AutoSize = True
        Me.rdbWybór31.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbWybór31.Location = New System.Drawing.Point(284, 251)
        Me.rdbWybór31.Name = "rdbWybór31"
        Me.rdbWybór31.Size = New System.Drawing.Size(54, 17)
        Me.rdbWybór31.TabIndex = 9
        Me.rdbWybór31.Text = "30/31"
        Me.rdbWybór31.UseVisualStyleBackColor = True
        'rdbWybór30
        Me.rdbWybór30.AutoSize = True
        Me.rdbWybór30.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbWybór30.Checked = True
        Me.rdbWybór30.Location = New System.Drawing.Point(301, 228)
        Me.rdbWybór30.Name = "rdbWybór30"
        Me.rdbWybór30.Size = New System.Drawing.Size(37, 17)
        Me.rdbWybór30.TabIndex = 8
        Me.rdbWybór30.TabStop = True
        Me.rdbWybór30.Text = "30"
        Me.rdbWybór30.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lblLiczbaDniDoPrzepracowania)
        Me.GroupBox2.Controls.Add(Me.lblLiczbaDniChoroby)
        Me.GroupBox2.Controls.Add(Me.txtLiczbaGodzinDoPrzepracowania)
        Me.GroupBox2.Controls.Add(Me.txtLiczbaGodzNieobecności)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.rdbWybór30)
        Me.GroupBox2.Controls.Add(Me.rdbWybór31)
        Me.GroupBox2.Controls.Add(Me.GroupBox10)
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Location = New System.Drawing.Point(755, 91)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(362, 287)
        Me.GroupBox2.TabIndex = 112
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Czas pracy"
        'Label18
        Me.Label18.Location = New System.Drawing.Point(24, 222)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(233, 56)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Przy składnikach niepotrącanych za dni nieobecności spoodowanej chorobą podstawę " & _
    "oskładkowania ustala się w oparciu o system:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLiczbaDniDoPrzepracowania
        Me.lblLiczbaDniDoPrzepracowania.Location = New System.Drawing.Point(298, 82)
        Me.lblLiczbaDniDoPrzepracowania.Name = "lblLiczbaDniDoPrzepracowania"
        Me.lblLiczbaDniDoPrzepracowania.Size = New System.Drawing.Size(40, 20)
        Me.lblLiczbaDniDoPrzepracowania.TabIndex = 9
        Me.lblLiczbaDniDoPrzepracowania.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblLiczbaDniChoroby
        Me.lblLiczbaDniChoroby.Location = New System.Drawing.Point(298, 37)
        Me.lblLiczbaDniChoroby.Name = "lblLiczbaDniChoroby"
        Me.lblLiczbaDniChoroby.Size = New System.Drawing.Size(40, 20)
        Me.lblLiczbaDniChoroby.TabIndex = 8
        Me.lblLiczbaDniChoroby.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtLiczbaGodzinDoPrzepracowania
        Me.txtLiczbaGodzinDoPrzepracowania.Location = New System.Drawing.Point(298, 169)
        Me.txtLiczbaGodzinDoPrzepracowania.MaxLength = 6
        Me.txtLiczbaGodzinDoPrzepracowania.Name = "txtLiczbaGodzinDoPrzepracowania"
        Me.txtLiczbaGodzinDoPrzepracowania.Size = New System.Drawing.Size(40, 20)
        Me.txtLiczbaGodzinDoPrzepracowania.TabIndex = 1
        Me.txtLiczbaGodzinDoPrzepracowania.Text = "0,00"
        Me.txtLiczbaGodzinDoPrzepracowania.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtLiczbaGodzNieobecności
        Me.txtLiczbaGodzNieobecności.Location = New System.Drawing.Point(298, 127)
        Me.txtLiczbaGodzNieobecności.MaxLength = 6
        Me.txtLiczbaGodzNieobecności.Name = "txtLiczbaGodzNieobecności"
        Me.txtLiczbaGodzNieobecności.Size = New System.Drawing.Size(40, 20)
        Me.txtLiczbaGodzNieobecności.TabIndex = 0
        Me.txtLiczbaGodzNieobecności.Text = "0,00"
        Me.txtLiczbaGodzNieobecności.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label5
        Me.Label5.Location = New System.Drawing.Point(24, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(261, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Liczba dni do przepracowania w miesiącu:"
        'Label6
        Me.Label6.Location = New System.Drawing.Point(24, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(261, 37)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Liczba godzin przypadających do przepracowania w miesiącu:"
        'Label7
        Me.Label7.Location = New System.Drawing.Point(24, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(261, 31)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Liczba godzin nieobecności, za które pracownik nie zachowuje prawa do wynagrodzen" & _
    "ia (niezasiłkowych):"
        'Label8
        Me.Label8.Location = New System.Drawing.Point(24, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(261, 31)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Liczba dni nieobecności spowodowanych chorobą (zasiłkowych):"
        'GroupBox10
        Me.GroupBox10.Location = New System.Drawing.Point(17, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(345, 95)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        'GroupBox11
        Me.GroupBox11.Location = New System.Drawing.Point(17, 107)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(345, 106)
        Me.GroupBox11.TabIndex = 123
        Me.GroupBox11.TabStop = False
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.lblPotrąceniaNiezasiłkowe)
        Me.GroupBox3.Controls.Add(Me.lblPotrąceniaZasiłkowe)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(755, 427)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(362, 105)
        Me.GroupBox3.TabIndex = 113
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Potrącenia"
        'lblPotrąceniaNiezasiłkowe
        Me.lblPotrąceniaNiezasiłkowe.Location = New System.Drawing.Point(238, 70)
        Me.lblPotrąceniaNiezasiłkowe.Name = "lblPotrąceniaNiezasiłkowe"
        Me.lblPotrąceniaNiezasiłkowe.Size = New System.Drawing.Size(100, 20)
        Me.lblPotrąceniaNiezasiłkowe.TabIndex = 10
        Me.lblPotrąceniaNiezasiłkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblPotrąceniaZasiłkowe
        Me.lblPotrąceniaZasiłkowe.Location = New System.Drawing.Point(238, 22)
        Me.lblPotrąceniaZasiłkowe.Name = "lblPotrąceniaZasiłkowe"
        Me.lblPotrąceniaZasiłkowe.Size = New System.Drawing.Size(100, 20)
        Me.lblPotrąceniaZasiłkowe.TabIndex = 9
        Me.lblPotrąceniaZasiłkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label9
        Me.Label9.Location = New System.Drawing.Point(24, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 20)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Potrącenie niezasiłkowe"
        'Label10
        Me.Label10.Location = New System.Drawing.Point(24, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 20)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Potrącenie zasiłkowe"
        'GroupBox4
        Me.GroupBox4.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox4.Controls.Add(Me.btnZobaczWyliczenie)
        Me.GroupBox4.Controls.Add(Me.lblWynagrodzenie)
        Me.GroupBox4.Controls.Add(Me.lblTekstWynagrodzenie)
        Me.GroupBox4.Location = New System.Drawing.Point(755, 533)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(362, 83)
        Me.GroupBox4.TabIndex = 114
        Me.GroupBox4.TabStop = False
        'btnZobaczWyliczenie
        Me.btnZobaczWyliczenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZobaczWyliczenie.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnZobaczWyliczenie.Location = New System.Drawing.Point(107, 44)
        Me.btnZobaczWyliczenie.Name = "btnZobaczWyliczenie"
        Me.btnZobaczWyliczenie.Size = New System.Drawing.Size(141, 33)
        Me.btnZobaczWyliczenie.TabIndex = 116
        Me.btnZobaczWyliczenie.Text = "Zobacz wyliczenie"
        Me.btnZobaczWyliczenie.UseVisualStyleBackColor = True
        'lblWynagrodzenie
        Me.lblWynagrodzenie.BackColor = System.Drawing.Color.Bisque
        Me.lblWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenie.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblWynagrodzenie.Location = New System.Drawing.Point(240, 17)
        Me.lblWynagrodzenie.Name = "lblWynagrodzenie"
        Me.lblWynagrodzenie.Size = New System.Drawing.Size(98, 13)
        Me.lblWynagrodzenie.TabIndex = 107
        Me.lblWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblTekstWynagrodzenie
        Me.lblTekstWynagrodzenie.BackColor = System.Drawing.Color.Bisque
        Me.lblTekstWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTekstWynagrodzenie.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTekstWynagrodzenie.Location = New System.Drawing.Point(24, 17)
        Me.lblTekstWynagrodzenie.Name = "lblTekstWynagrodzenie"
        Me.lblTekstWynagrodzenie.Size = New System.Drawing.Size(224, 13)
        Me.lblTekstWynagrodzenie.TabIndex = 106
        Me.lblTekstWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnObjaśnienia
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(591, 644)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 115
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        'Label64
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(238, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(39, 22)
        Me.Label64.TabIndex = 119
        Me.Label64.Text = "Rok:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblOkresRozliczeniowyRok
        Me.lblOkresRozliczeniowyRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkresRozliczeniowyRok.Location = New System.Drawing.Point(297, 13)
        Me.lblOkresRozliczeniowyRok.Name = "lblOkresRozliczeniowyRok"
        Me.lblOkresRozliczeniowyRok.Size = New System.Drawing.Size(41, 22)
        Me.lblOkresRozliczeniowyRok.TabIndex = 118
        Me.lblOkresRozliczeniowyRok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOkresRozliczeniowyMiesiąc
        Me.lblOkresRozliczeniowyMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkresRozliczeniowyMiesiąc.Location = New System.Drawing.Point(78, 13)
        Me.lblOkresRozliczeniowyMiesiąc.Name = "lblOkresRozliczeniowyMiesiąc"
        Me.lblOkresRozliczeniowyMiesiąc.Size = New System.Drawing.Size(98, 22)
        Me.lblOkresRozliczeniowyMiesiąc.TabIndex = 117
        Me.lblOkresRozliczeniowyMiesiąc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label63
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(24, 13)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(62, 22)
        Me.Label63.TabIndex = 116
        Me.Label63.Text = "Miesiąc:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'GroupBox5
        Me.GroupBox5.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.lblOkresRozliczeniowyRok)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.lblOkresRozliczeniowyMiesiąc)
        Me.GroupBox5.Location = New System.Drawing.Point(755, 48)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(362, 39)
        Me.GroupBox5.TabIndex = 120
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Okres rozliczeniowy"
        'btnJedenDzieńPracy
        Me.btnJedenDzieńPracy.Location = New System.Drawing.Point(27, 32)
        Me.btnJedenDzieńPracy.Name = "btnJedenDzieńPracy"
        Me.btnJedenDzieńPracy.Size = New System.Drawing.Size(141, 33)
        Me.btnJedenDzieńPracy.TabIndex = 121
        Me.btnJedenDzieńPracy.Text = "Dodaj jeden dzień pracy"
        Me.btnJedenDzieńPracy.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.txtWynagrodzebnieZa31Dzień)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.btnJedenDzieńPracy)
        Me.GroupBox7.Location = New System.Drawing.Point(20, 533)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(712, 83)
        Me.GroupBox7.TabIndex = 122
        Me.GroupBox7.TabStop = False
        'txtWynagrodzebnieZa31Dzień
        Me.txtWynagrodzebnieZa31Dzień.Enabled = False
        Me.txtWynagrodzebnieZa31Dzień.Location = New System.Drawing.Point(438, 39)
        Me.txtWynagrodzebnieZa31Dzień.MaxLength = 8
        Me.txtWynagrodzebnieZa31Dzień.Name = "txtWynagrodzebnieZa31Dzień"
        Me.txtWynagrodzebnieZa31Dzień.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzebnieZa31Dzień.TabIndex = 124
        Me.txtWynagrodzebnieZa31Dzień.Text = "0,00"
        Me.txtWynagrodzebnieZa31Dzień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label16
        Me.Label16.Location = New System.Drawing.Point(184, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(239, 49)
        Me.Label16.TabIndex = 123
        Me.Label16.Text = "Wynagrodzenie za jeden dzień przepracowany w 31-dniowym miesiącu w wypadku 30-dni" & _
    "owej nieobecności spowodowanej chorobą:"
        'frmWynagrodzenieZaBM
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1134, 689)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWynagrodzenieZaBM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wynagrodzenie za bieżący miesiąc"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
