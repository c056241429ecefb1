<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPierwszyMiesiąc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPierwszyMiesiąc))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtWynagrodzenieStałe = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtWynagrodzenieRGodz = New System.Windows.Forms.TextBox
        Me.txtIlośćRGodz = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtStawkaRGodz = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtWynagrodzenieUzyskane = New System.Windows.Forms.TextBox
        Me.txtDniDoPrzepracowania = New System.Windows.Forms.TextBox
        Me.txtDniPrzepracowane = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtStanowiskoPodobne = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rdbKwotowo = New System.Windows.Forms.RadioButton
        Me.rdbProcentowo = New System.Windows.Forms.RadioButton
        Me.rdbBrak = New System.Windows.Forms.RadioButton
        Me.txtKwotaZUS = New System.Windows.Forms.TextBox
        Me.nmrProcent = New System.Windows.Forms.NumericUpDown
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtPodstawa = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtStanowisko = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtZmienne = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtRGodz = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtStałe = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.btnZapiszZamknij = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.lblRok = New System.Windows.Forms.Label
        Me.lblMiesiąc = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.nmrProcent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtWynagrodzenieStałe)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(603, 93)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wynagrodzenie o charakterze stałym"
        '
        'txtWynagrodzenieStałe
        '
        Me.txtWynagrodzenieStałe.Location = New System.Drawing.Point(491, 59)
        Me.txtWynagrodzenieStałe.MaxLength = 8
        Me.txtWynagrodzenieStałe.Name = "txtWynagrodzenieStałe"
        Me.txtWynagrodzenieStałe.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzenieStałe.TabIndex = 0
        Me.txtWynagrodzenieStałe.Text = "0,00"
        Me.txtWynagrodzenieStałe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(356, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Wprowadź kwotę wynagrodzenia określonego w stałej wysokości (brutto):"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtWynagrodzenieRGodz)
        Me.GroupBox2.Controls.Add(Me.txtIlośćRGodz)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtStawkaRGodz)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(28, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(603, 129)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wynagrodzenie rozliczane roboczogodzinami"
        '
        'txtWynagrodzenieRGodz
        '
        Me.txtWynagrodzenieRGodz.Enabled = False
        Me.txtWynagrodzenieRGodz.Location = New System.Drawing.Point(491, 95)
        Me.txtWynagrodzenieRGodz.MaxLength = 6
        Me.txtWynagrodzenieRGodz.Name = "txtWynagrodzenieRGodz"
        Me.txtWynagrodzenieRGodz.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzenieRGodz.TabIndex = 2
        Me.txtWynagrodzenieRGodz.Text = "0,00"
        Me.txtWynagrodzenieRGodz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIlośćRGodz
        '
        Me.txtIlośćRGodz.Location = New System.Drawing.Point(491, 62)
        Me.txtIlośćRGodz.MaxLength = 6
        Me.txtIlośćRGodz.Name = "txtIlośćRGodz"
        Me.txtIlośćRGodz.Size = New System.Drawing.Size(100, 20)
        Me.txtIlośćRGodz.TabIndex = 1
        Me.txtIlośćRGodz.Text = "0,00"
        Me.txtIlośćRGodz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(308, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Wynagrodzenie, które pracownik uzyskałby w miesiącu (brutto):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(197, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Ilość roboczogodzin do przepracowania:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(438, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "zł/godz."
        '
        'txtStawkaRGodz
        '
        Me.txtStawkaRGodz.Location = New System.Drawing.Point(491, 29)
        Me.txtStawkaRGodz.MaxLength = 8
        Me.txtStawkaRGodz.Name = "txtStawkaRGodz"
        Me.txtStawkaRGodz.Size = New System.Drawing.Size(100, 20)
        Me.txtStawkaRGodz.TabIndex = 0
        Me.txtStawkaRGodz.Text = "0,00"
        Me.txtStawkaRGodz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Stawka roboczogodziny:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtWynagrodzenieUzyskane)
        Me.GroupBox3.Controls.Add(Me.txtDniDoPrzepracowania)
        Me.GroupBox3.Controls.Add(Me.txtDniPrzepracowane)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(28, 318)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(603, 129)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Wynagrodzenie o charakterze zmiennym"
        '
        'txtWynagrodzenieUzyskane
        '
        Me.txtWynagrodzenieUzyskane.Location = New System.Drawing.Point(491, 96)
        Me.txtWynagrodzenieUzyskane.MaxLength = 8
        Me.txtWynagrodzenieUzyskane.Name = "txtWynagrodzenieUzyskane"
        Me.txtWynagrodzenieUzyskane.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzenieUzyskane.TabIndex = 2
        Me.txtWynagrodzenieUzyskane.Text = "0,00"
        Me.txtWynagrodzenieUzyskane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDniDoPrzepracowania
        '
        Me.txtDniDoPrzepracowania.Enabled = False
        Me.txtDniDoPrzepracowania.Location = New System.Drawing.Point(491, 62)
        Me.txtDniDoPrzepracowania.MaxLength = 2
        Me.txtDniDoPrzepracowania.Name = "txtDniDoPrzepracowania"
        Me.txtDniDoPrzepracowania.Size = New System.Drawing.Size(100, 20)
        Me.txtDniDoPrzepracowania.TabIndex = 1
        Me.txtDniDoPrzepracowania.Text = "0,00"
        Me.txtDniDoPrzepracowania.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDniPrzepracowane
        '
        Me.txtDniPrzepracowane.Location = New System.Drawing.Point(491, 28)
        Me.txtDniPrzepracowane.MaxLength = 2
        Me.txtDniPrzepracowane.Name = "txtDniPrzepracowane"
        Me.txtDniPrzepracowane.Size = New System.Drawing.Size(100, 20)
        Me.txtDniPrzepracowane.TabIndex = 0
        Me.txtDniPrzepracowane.Text = "0,00"
        Me.txtDniPrzepracowane.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(317, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Wynagrodzenie, uzyskane przez pracownika za dni pracy (brutto):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(197, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Ilość dni do przepracowania w miesiącu:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Ilość dni przepracowanych:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtStanowiskoPodobne)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Location = New System.Drawing.Point(28, 468)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(603, 76)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Wynagrodzenie na bliżniaczym stanowisku pracy"
        '
        'txtStanowiskoPodobne
        '
        Me.txtStanowiskoPodobne.Location = New System.Drawing.Point(491, 43)
        Me.txtStanowiskoPodobne.MaxLength = 8
        Me.txtStanowiskoPodobne.Name = "txtStanowiskoPodobne"
        Me.txtStanowiskoPodobne.Size = New System.Drawing.Size(100, 20)
        Me.txtStanowiskoPodobne.TabIndex = 0
        Me.txtStanowiskoPodobne.Text = "0,00"
        Me.txtStanowiskoPodobne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(455, 39)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdbKwotowo)
        Me.GroupBox5.Controls.Add(Me.rdbProcentowo)
        Me.GroupBox5.Controls.Add(Me.rdbBrak)
        Me.GroupBox5.Controls.Add(Me.txtKwotaZUS)
        Me.GroupBox5.Controls.Add(Me.nmrProcent)
        Me.GroupBox5.Location = New System.Drawing.Point(649, 168)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 129)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ubezpieczenie społeczne"
        '
        'rdbKwotowo
        '
        Me.rdbKwotowo.AutoSize = True
        Me.rdbKwotowo.Location = New System.Drawing.Point(13, 96)
        Me.rdbKwotowo.Name = "rdbKwotowo"
        Me.rdbKwotowo.Size = New System.Drawing.Size(68, 17)
        Me.rdbKwotowo.TabIndex = 26
        Me.rdbKwotowo.Text = "kwotowo"
        Me.rdbKwotowo.UseVisualStyleBackColor = True
        '
        'rdbProcentowo
        '
        Me.rdbProcentowo.AutoSize = True
        Me.rdbProcentowo.Checked = True
        Me.rdbProcentowo.Location = New System.Drawing.Point(13, 62)
        Me.rdbProcentowo.Name = "rdbProcentowo"
        Me.rdbProcentowo.Size = New System.Drawing.Size(81, 17)
        Me.rdbProcentowo.TabIndex = 25
        Me.rdbProcentowo.TabStop = True
        Me.rdbProcentowo.Text = "procentowo"
        Me.rdbProcentowo.UseVisualStyleBackColor = True
        '
        'rdbBrak
        '
        Me.rdbBrak.AutoSize = True
        Me.rdbBrak.Location = New System.Drawing.Point(13, 28)
        Me.rdbBrak.Name = "rdbBrak"
        Me.rdbBrak.Size = New System.Drawing.Size(73, 17)
        Me.rdbBrak.TabIndex = 24
        Me.rdbBrak.Text = "brak (0 zł)"
        Me.rdbBrak.UseVisualStyleBackColor = True
        '
        'txtKwotaZUS
        '
        Me.txtKwotaZUS.Enabled = False
        Me.txtKwotaZUS.Location = New System.Drawing.Point(119, 95)
        Me.txtKwotaZUS.MaxLength = 8
        Me.txtKwotaZUS.Name = "txtKwotaZUS"
        Me.txtKwotaZUS.Size = New System.Drawing.Size(100, 20)
        Me.txtKwotaZUS.TabIndex = 0
        Me.txtKwotaZUS.Text = "0,00"
        Me.txtKwotaZUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nmrProcent
        '
        Me.nmrProcent.DecimalPlaces = 2
        Me.nmrProcent.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcent.Location = New System.Drawing.Point(153, 63)
        Me.nmrProcent.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcent.Name = "nmrProcent"
        Me.nmrProcent.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcent.TabIndex = 1
        Me.nmrProcent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcent.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox6.Controls.Add(Me.txtPodstawa)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.txtStanowisko)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.txtZmienne)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.txtRGodz)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.txtStałe)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Location = New System.Drawing.Point(649, 318)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(230, 226)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Podstawa świadczenia"
        '
        'txtPodstawa
        '
        Me.txtPodstawa.Enabled = False
        Me.txtPodstawa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodstawa.Location = New System.Drawing.Point(119, 193)
        Me.txtPodstawa.MaxLength = 14
        Me.txtPodstawa.Name = "txtPodstawa"
        Me.txtPodstawa.Size = New System.Drawing.Size(100, 20)
        Me.txtPodstawa.TabIndex = 37
        Me.txtPodstawa.Text = "0,00"
        Me.txtPodstawa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 187)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 26)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Podstawa " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "świadczenia:"
        '
        'txtStanowisko
        '
        Me.txtStanowisko.Enabled = False
        Me.txtStanowisko.Location = New System.Drawing.Point(119, 139)
        Me.txtStanowisko.MaxLength = 8
        Me.txtStanowisko.Name = "txtStanowisko"
        Me.txtStanowisko.Size = New System.Drawing.Size(100, 20)
        Me.txtStanowisko.TabIndex = 33
        Me.txtStanowisko.Text = "0,00"
        Me.txtStanowisko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 142)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Podobne stanowisko:"
        '
        'txtZmienne
        '
        Me.txtZmienne.Enabled = False
        Me.txtZmienne.Location = New System.Drawing.Point(119, 102)
        Me.txtZmienne.MaxLength = 12
        Me.txtZmienne.Name = "txtZmienne"
        Me.txtZmienne.Size = New System.Drawing.Size(100, 20)
        Me.txtZmienne.TabIndex = 31
        Me.txtZmienne.Text = "0,00"
        Me.txtZmienne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Skłądniki zmienne:"
        '
        'txtRGodz
        '
        Me.txtRGodz.Enabled = False
        Me.txtRGodz.Location = New System.Drawing.Point(119, 65)
        Me.txtRGodz.MaxLength = 8
        Me.txtRGodz.Name = "txtRGodz"
        Me.txtRGodz.Size = New System.Drawing.Size(100, 20)
        Me.txtRGodz.TabIndex = 29
        Me.txtRGodz.Text = "0,00"
        Me.txtRGodz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Roboczogodziny:"
        '
        'txtStałe
        '
        Me.txtStałe.Enabled = False
        Me.txtStałe.Location = New System.Drawing.Point(119, 28)
        Me.txtStałe.MaxLength = 8
        Me.txtStałe.Name = "txtStałe"
        Me.txtStałe.Size = New System.Drawing.Size(100, 20)
        Me.txtStałe.TabIndex = 27
        Me.txtStałe.Text = "0,00"
        Me.txtStałe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Składniki stałe:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(0, 174)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(230, 52)
        Me.GroupBox8.TabIndex = 38
        Me.GroupBox8.TabStop = False
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(31, 9)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(830, 28)
        Me.Label84.TabIndex = 114
        Me.Label84.Text = "Wyliczenie podstawy świadczeń chorobowych dla nowo zatrudnionych pracowników"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(28, 561)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 115
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label80)
        Me.GroupBox7.Controls.Add(Me.lblRok)
        Me.GroupBox7.Controls.Add(Me.lblMiesiąc)
        Me.GroupBox7.Controls.Add(Me.Label83)
        Me.GroupBox7.Location = New System.Drawing.Point(649, 55)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(230, 93)
        Me.GroupBox7.TabIndex = 116
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Okres rozliczeniowy"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(4, 56)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(113, 22)
        Me.Label80.TabIndex = 107
        Me.Label80.Text = "Rok rozliczeniowy:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRok
        '
        Me.lblRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRok.Location = New System.Drawing.Point(183, 56)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(41, 22)
        Me.lblRok.TabIndex = 106
        Me.lblRok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc
        '
        Me.lblMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMiesiąc.Location = New System.Drawing.Point(136, 24)
        Me.lblMiesiąc.Name = "lblMiesiąc"
        Me.lblMiesiąc.Size = New System.Drawing.Size(88, 22)
        Me.lblMiesiąc.TabIndex = 105
        Me.lblMiesiąc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(4, 24)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(129, 22)
        Me.Label83.TabIndex = 104
        Me.Label83.Text = "Miesiąc rozliczeniowy:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPierwszyMiesiąc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(907, 610)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPierwszyMiesiąc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podstawa świadczenia chorobowego dla nowo zatrudnionych pracowników"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nmrProcent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents txtKwotaZUS As System.Windows.Forms.TextBox
    Friend WithEvents nmrProcent As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents lblRok As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtWynagrodzenieStałe As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtWynagrodzenieRGodz As System.Windows.Forms.TextBox
    Friend WithEvents txtIlośćRGodz As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtStawkaRGodz As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWynagrodzenieUzyskane As System.Windows.Forms.TextBox
    Friend WithEvents txtDniDoPrzepracowania As System.Windows.Forms.TextBox
    Friend WithEvents txtDniPrzepracowane As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtStanowiskoPodobne As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPodstawa As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtStanowisko As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtZmienne As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtRGodz As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtStałe As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rdbKwotowo As System.Windows.Forms.RadioButton
    Friend WithEvents rdbProcentowo As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBrak As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox

End Class
