Partial Class frmZwolnienia
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnAnuluj1 = New System.Windows.Forms.Button()
        Me.rdbOpiekuńczy1 = New System.Windows.Forms.RadioButton()
        Me.rdbZasiłek1 = New System.Windows.Forms.RadioButton()
        Me.rdbWynagrodzenie1 = New System.Windows.Forms.RadioButton()
        Me.lblKomunikatProcent1 = New System.Windows.Forms.Label()
        Me.lblKomunikat1 = New System.Windows.Forms.Label()
        Me.cmbProcent1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblIlośćDni1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDo1 = New System.Windows.Forms.DateTimePicker()
        Me.lblWyliczenieTekst = New System.Windows.Forms.Label()
        Me.dtpOd1 = New System.Windows.Forms.DateTimePicker()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnAnuluj2 = New System.Windows.Forms.Button()
        Me.rdbOpiekuńczy2 = New System.Windows.Forms.RadioButton()
        Me.rdbZasiłek2 = New System.Windows.Forms.RadioButton()
        Me.rdbWynagrodzenie2 = New System.Windows.Forms.RadioButton()
        Me.lblKomunikatProcent2 = New System.Windows.Forms.Label()
        Me.lblKomunikat2 = New System.Windows.Forms.Label()
        Me.cmbProcent2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblIlośćDni2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpDo2 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpOd2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnAnuluj3 = New System.Windows.Forms.Button()
        Me.rdbOpiekuńczy3 = New System.Windows.Forms.RadioButton()
        Me.rdbZasiłek3 = New System.Windows.Forms.RadioButton()
        Me.rdbWynagrodzenie3 = New System.Windows.Forms.RadioButton()
        Me.lblKomunikat3 = New System.Windows.Forms.Label()
        Me.lblKomunikatProcent3 = New System.Windows.Forms.Label()
        Me.cmbProcent3 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblIlośćDni3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpDo3 = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dtpOd3 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnAnuluj4 = New System.Windows.Forms.Button()
        Me.rdbOpiekuńczy4 = New System.Windows.Forms.RadioButton()
        Me.rdbZasiłek4 = New System.Windows.Forms.RadioButton()
        Me.rdbWynagrodzenie4 = New System.Windows.Forms.RadioButton()
        Me.lblKomunikat4 = New System.Windows.Forms.Label()
        Me.lblKomunikatProcent4 = New System.Windows.Forms.Label()
        Me.cmbProcent4 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblIlośćDni4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtpDo4 = New System.Windows.Forms.DateTimePicker()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpOd4 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnAnuluj5 = New System.Windows.Forms.Button()
        Me.rdbOpiekuńczy5 = New System.Windows.Forms.RadioButton()
        Me.rdbZasiłek5 = New System.Windows.Forms.RadioButton()
        Me.rdbWynagrodzenie5 = New System.Windows.Forms.RadioButton()
        Me.lblKomunikat5 = New System.Windows.Forms.Label()
        Me.lblKomunikatProcent5 = New System.Windows.Forms.Label()
        Me.cmbProcent5 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblIlośćDni5 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dtpDo5 = New System.Windows.Forms.DateTimePicker()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dtpOd5 = New System.Windows.Forms.DateTimePicker()
        Me.lblSumaDniChoroby = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnWyzerujDane = New System.Windows.Forms.Button()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(15, 626)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 98
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.lblKomunikatProcent1)
        Me.GroupBox1.Controls.Add(Me.lblKomunikat1)
        Me.GroupBox1.Controls.Add(Me.cmbProcent1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblIlośćDni1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dtpDo1)
        Me.GroupBox1.Controls.Add(Me.lblWyliczenieTekst)
        Me.GroupBox1.Controls.Add(Me.dtpOd1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(617, 100)
        Me.GroupBox1.TabIndex = 99
        Me.GroupBox1.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnAnuluj1)
        Me.GroupBox6.Controls.Add(Me.rdbOpiekuńczy1)
        Me.GroupBox6.Controls.Add(Me.rdbZasiłek1)
        Me.GroupBox6.Controls.Add(Me.rdbWynagrodzenie1)
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(180, 99)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Zwolnienie 1"
        '
        'btnAnuluj1
        '
        Me.btnAnuluj1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj1.ForeColor = System.Drawing.Color.DarkRed
        Me.btnAnuluj1.Location = New System.Drawing.Point(156, 75)
        Me.btnAnuluj1.Name = "btnAnuluj1"
        Me.btnAnuluj1.Size = New System.Drawing.Size(20, 20)
        Me.btnAnuluj1.TabIndex = 26
        Me.btnAnuluj1.Text = "X"
        Me.btnAnuluj1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnuluj1.UseVisualStyleBackColor = True
        '
        'rdbOpiekuńczy1
        '
        Me.rdbOpiekuńczy1.AutoSize = True
        Me.rdbOpiekuńczy1.Location = New System.Drawing.Point(15, 73)
        Me.rdbOpiekuńczy1.Name = "rdbOpiekuńczy1"
        Me.rdbOpiekuńczy1.Size = New System.Drawing.Size(118, 17)
        Me.rdbOpiekuńczy1.TabIndex = 25
        Me.rdbOpiekuńczy1.TabStop = True
        Me.rdbOpiekuńczy1.Text = "Zasiłek opiekuńczy"
        Me.rdbOpiekuńczy1.UseVisualStyleBackColor = True
        '
        'rdbZasiłek1
        '
        Me.rdbZasiłek1.AutoSize = True
        Me.rdbZasiłek1.Location = New System.Drawing.Point(15, 48)
        Me.rdbZasiłek1.Name = "rdbZasiłek1"
        Me.rdbZasiłek1.Size = New System.Drawing.Size(116, 17)
        Me.rdbZasiłek1.TabIndex = 24
        Me.rdbZasiłek1.TabStop = True
        Me.rdbZasiłek1.Text = "Zasiłek chorobowy"
        Me.rdbZasiłek1.UseVisualStyleBackColor = True
        '
        'rdbWynagrodzenie1
        '
        Me.rdbWynagrodzenie1.AutoSize = True
        Me.rdbWynagrodzenie1.Location = New System.Drawing.Point(15, 23)
        Me.rdbWynagrodzenie1.Name = "rdbWynagrodzenie1"
        Me.rdbWynagrodzenie1.Size = New System.Drawing.Size(155, 17)
        Me.rdbWynagrodzenie1.TabIndex = 23
        Me.rdbWynagrodzenie1.TabStop = True
        Me.rdbWynagrodzenie1.Text = "Wynagrodzenie chorobowe"
        Me.rdbWynagrodzenie1.UseVisualStyleBackColor = True
        '
        'lblKomunikatProcent1
        '
        Me.lblKomunikatProcent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikatProcent1.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatProcent1.Location = New System.Drawing.Point(462, 83)
        Me.lblKomunikatProcent1.Name = "lblKomunikatProcent1"
        Me.lblKomunikatProcent1.Size = New System.Drawing.Size(127, 14)
        Me.lblKomunikatProcent1.TabIndex = 19
        Me.lblKomunikatProcent1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKomunikat1
        '
        Me.lblKomunikat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikat1.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikat1.Location = New System.Drawing.Point(207, 11)
        Me.lblKomunikat1.Name = "lblKomunikat1"
        Me.lblKomunikat1.Size = New System.Drawing.Size(200, 14)
        Me.lblKomunikat1.TabIndex = 18
        Me.lblKomunikat1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbProcent1
        '
        Me.cmbProcent1.Enabled = False
        Me.cmbProcent1.FormattingEnabled = True
        Me.cmbProcent1.Items.AddRange(New Object() {"80%", "100%"})
        Me.cmbProcent1.Location = New System.Drawing.Point(529, 62)
        Me.cmbProcent1.Name = "cmbProcent1"
        Me.cmbProcent1.Size = New System.Drawing.Size(60, 21)
        Me.cmbProcent1.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(442, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 19)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Procent:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDni1
        '
        Me.lblIlośćDni1.Location = New System.Drawing.Point(526, 29)
        Me.lblIlośćDni1.Name = "lblIlośćDni1"
        Me.lblIlośćDni1.Size = New System.Drawing.Size(63, 19)
        Me.lblIlośćDni1.TabIndex = 13
        Me.lblIlośćDni1.Text = "0"
        Me.lblIlośćDni1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(442, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 19)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Ilość dni:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(192, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 19)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Do:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo1
        '
        Me.dtpDo1.Enabled = False
        Me.dtpDo1.Location = New System.Drawing.Point(230, 64)
        Me.dtpDo1.Name = "dtpDo1"
        Me.dtpDo1.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo1.TabIndex = 10
        '
        'lblWyliczenieTekst
        '
        Me.lblWyliczenieTekst.Location = New System.Drawing.Point(192, 29)
        Me.lblWyliczenieTekst.Name = "lblWyliczenieTekst"
        Me.lblWyliczenieTekst.Size = New System.Drawing.Size(32, 19)
        Me.lblWyliczenieTekst.TabIndex = 9
        Me.lblWyliczenieTekst.Text = "Od:"
        Me.lblWyliczenieTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd1
        '
        Me.dtpOd1.Enabled = False
        Me.dtpOd1.Location = New System.Drawing.Point(230, 28)
        Me.dtpOd1.Name = "dtpOd1"
        Me.dtpOd1.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd1.TabIndex = 8
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(164, 9)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(316, 34)
        Me.Label53.TabIndex = 100
        Me.Label53.Text = "Dane zwolnień lekarskich"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.lblKomunikatProcent2)
        Me.GroupBox2.Controls.Add(Me.lblKomunikat2)
        Me.GroupBox2.Controls.Add(Me.cmbProcent2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lblIlośćDni2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.dtpDo2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.dtpOd2)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(617, 100)
        Me.GroupBox2.TabIndex = 101
        Me.GroupBox2.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnAnuluj2)
        Me.GroupBox7.Controls.Add(Me.rdbOpiekuńczy2)
        Me.GroupBox7.Controls.Add(Me.rdbZasiłek2)
        Me.GroupBox7.Controls.Add(Me.rdbWynagrodzenie2)
        Me.GroupBox7.Location = New System.Drawing.Point(0, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(180, 99)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Zwolnienie 2"
        '
        'btnAnuluj2
        '
        Me.btnAnuluj2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj2.ForeColor = System.Drawing.Color.DarkRed
        Me.btnAnuluj2.Location = New System.Drawing.Point(156, 75)
        Me.btnAnuluj2.Name = "btnAnuluj2"
        Me.btnAnuluj2.Size = New System.Drawing.Size(20, 20)
        Me.btnAnuluj2.TabIndex = 27
        Me.btnAnuluj2.Text = "X"
        Me.btnAnuluj2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnuluj2.UseVisualStyleBackColor = True
        '
        'rdbOpiekuńczy2
        '
        Me.rdbOpiekuńczy2.AutoSize = True
        Me.rdbOpiekuńczy2.Enabled = False
        Me.rdbOpiekuńczy2.Location = New System.Drawing.Point(15, 73)
        Me.rdbOpiekuńczy2.Name = "rdbOpiekuńczy2"
        Me.rdbOpiekuńczy2.Size = New System.Drawing.Size(118, 17)
        Me.rdbOpiekuńczy2.TabIndex = 25
        Me.rdbOpiekuńczy2.TabStop = True
        Me.rdbOpiekuńczy2.Text = "Zasiłek opiekuńczy"
        Me.rdbOpiekuńczy2.UseVisualStyleBackColor = True
        '
        'rdbZasiłek2
        '
        Me.rdbZasiłek2.AutoSize = True
        Me.rdbZasiłek2.Enabled = False
        Me.rdbZasiłek2.Location = New System.Drawing.Point(15, 48)
        Me.rdbZasiłek2.Name = "rdbZasiłek2"
        Me.rdbZasiłek2.Size = New System.Drawing.Size(116, 17)
        Me.rdbZasiłek2.TabIndex = 24
        Me.rdbZasiłek2.TabStop = True
        Me.rdbZasiłek2.Text = "Zasiłek chorobowy"
        Me.rdbZasiłek2.UseVisualStyleBackColor = True
        '
        'rdbWynagrodzenie2
        '
        Me.rdbWynagrodzenie2.AutoSize = True
        Me.rdbWynagrodzenie2.Enabled = False
        Me.rdbWynagrodzenie2.Location = New System.Drawing.Point(15, 23)
        Me.rdbWynagrodzenie2.Name = "rdbWynagrodzenie2"
        Me.rdbWynagrodzenie2.Size = New System.Drawing.Size(155, 17)
        Me.rdbWynagrodzenie2.TabIndex = 23
        Me.rdbWynagrodzenie2.TabStop = True
        Me.rdbWynagrodzenie2.Text = "Wynagrodzenie chorobowe"
        Me.rdbWynagrodzenie2.UseVisualStyleBackColor = True
        '
        'lblKomunikatProcent2
        '
        Me.lblKomunikatProcent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikatProcent2.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatProcent2.Location = New System.Drawing.Point(462, 83)
        Me.lblKomunikatProcent2.Name = "lblKomunikatProcent2"
        Me.lblKomunikatProcent2.Size = New System.Drawing.Size(127, 14)
        Me.lblKomunikatProcent2.TabIndex = 20
        Me.lblKomunikatProcent2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKomunikat2
        '
        Me.lblKomunikat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikat2.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikat2.Location = New System.Drawing.Point(208, 11)
        Me.lblKomunikat2.Name = "lblKomunikat2"
        Me.lblKomunikat2.Size = New System.Drawing.Size(200, 14)
        Me.lblKomunikat2.TabIndex = 19
        Me.lblKomunikat2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbProcent2
        '
        Me.cmbProcent2.AutoCompleteCustomSource.AddRange(New String() {"70%", "80%", "100%"})
        Me.cmbProcent2.Enabled = False
        Me.cmbProcent2.FormattingEnabled = True
        Me.cmbProcent2.Items.AddRange(New Object() {"80%", "100%"})
        Me.cmbProcent2.Location = New System.Drawing.Point(529, 62)
        Me.cmbProcent2.Name = "cmbProcent2"
        Me.cmbProcent2.Size = New System.Drawing.Size(60, 21)
        Me.cmbProcent2.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(442, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 19)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Procent:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDni2
        '
        Me.lblIlośćDni2.Location = New System.Drawing.Point(526, 29)
        Me.lblIlośćDni2.Name = "lblIlośćDni2"
        Me.lblIlośćDni2.Size = New System.Drawing.Size(63, 19)
        Me.lblIlośćDni2.TabIndex = 13
        Me.lblIlośćDni2.Text = "0"
        Me.lblIlośćDni2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(442, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 19)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Ilość dni:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(192, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 19)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Do:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo2
        '
        Me.dtpDo2.Enabled = False
        Me.dtpDo2.Location = New System.Drawing.Point(230, 64)
        Me.dtpDo2.Name = "dtpDo2"
        Me.dtpDo2.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo2.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(192, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 19)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Od:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd2
        '
        Me.dtpOd2.Enabled = False
        Me.dtpOd2.Location = New System.Drawing.Point(230, 28)
        Me.dtpOd2.Name = "dtpOd2"
        Me.dtpOd2.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd2.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox8)
        Me.GroupBox3.Controls.Add(Me.lblKomunikat3)
        Me.GroupBox3.Controls.Add(Me.lblKomunikatProcent3)
        Me.GroupBox3.Controls.Add(Me.cmbProcent3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.lblIlośćDni3)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.dtpDo3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.dtpOd3)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(617, 100)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnAnuluj3)
        Me.GroupBox8.Controls.Add(Me.rdbOpiekuńczy3)
        Me.GroupBox8.Controls.Add(Me.rdbZasiłek3)
        Me.GroupBox8.Controls.Add(Me.rdbWynagrodzenie3)
        Me.GroupBox8.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(180, 99)
        Me.GroupBox8.TabIndex = 22
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Zwolnienie 3"
        '
        'btnAnuluj3
        '
        Me.btnAnuluj3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj3.ForeColor = System.Drawing.Color.DarkRed
        Me.btnAnuluj3.Location = New System.Drawing.Point(156, 75)
        Me.btnAnuluj3.Name = "btnAnuluj3"
        Me.btnAnuluj3.Size = New System.Drawing.Size(20, 20)
        Me.btnAnuluj3.TabIndex = 27
        Me.btnAnuluj3.Text = "X"
        Me.btnAnuluj3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnuluj3.UseVisualStyleBackColor = True
        '
        'rdbOpiekuńczy3
        '
        Me.rdbOpiekuńczy3.AutoSize = True
        Me.rdbOpiekuńczy3.Enabled = False
        Me.rdbOpiekuńczy3.Location = New System.Drawing.Point(15, 73)
        Me.rdbOpiekuńczy3.Name = "rdbOpiekuńczy3"
        Me.rdbOpiekuńczy3.Size = New System.Drawing.Size(118, 17)
        Me.rdbOpiekuńczy3.TabIndex = 25
        Me.rdbOpiekuńczy3.TabStop = True
        Me.rdbOpiekuńczy3.Text = "Zasiłek opiekuńczy"
        Me.rdbOpiekuńczy3.UseVisualStyleBackColor = True
        '
        'rdbZasiłek3
        '
        Me.rdbZasiłek3.AutoSize = True
        Me.rdbZasiłek3.Enabled = False
        Me.rdbZasiłek3.Location = New System.Drawing.Point(15, 48)
        Me.rdbZasiłek3.Name = "rdbZasiłek3"
        Me.rdbZasiłek3.Size = New System.Drawing.Size(116, 17)
        Me.rdbZasiłek3.TabIndex = 24
        Me.rdbZasiłek3.TabStop = True
        Me.rdbZasiłek3.Text = "Zasiłek chorobowy"
        Me.rdbZasiłek3.UseVisualStyleBackColor = True
        '
        'rdbWynagrodzenie3
        '
        Me.rdbWynagrodzenie3.AutoSize = True
        Me.rdbWynagrodzenie3.Enabled = False
        Me.rdbWynagrodzenie3.Location = New System.Drawing.Point(15, 23)
        Me.rdbWynagrodzenie3.Name = "rdbWynagrodzenie3"
        Me.rdbWynagrodzenie3.Size = New System.Drawing.Size(155, 17)
        Me.rdbWynagrodzenie3.TabIndex = 23
        Me.rdbWynagrodzenie3.TabStop = True
        Me.rdbWynagrodzenie3.Text = "Wynagrodzenie chorobowe"
        Me.rdbWynagrodzenie3.UseVisualStyleBackColor = True
        '
        'lblKomunikat3
        '
        Me.lblKomunikat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikat3.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikat3.Location = New System.Drawing.Point(208, 11)
        Me.lblKomunikat3.Name = "lblKomunikat3"
        Me.lblKomunikat3.Size = New System.Drawing.Size(200, 14)
        Me.lblKomunikat3.TabIndex = 21
        Me.lblKomunikat3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKomunikatProcent3
        '
        Me.lblKomunikatProcent3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikatProcent3.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatProcent3.Location = New System.Drawing.Point(462, 83)
        Me.lblKomunikatProcent3.Name = "lblKomunikatProcent3"
        Me.lblKomunikatProcent3.Size = New System.Drawing.Size(127, 14)
        Me.lblKomunikatProcent3.TabIndex = 20
        Me.lblKomunikatProcent3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbProcent3
        '
        Me.cmbProcent3.AutoCompleteCustomSource.AddRange(New String() {"70%", "80%", "100%"})
        Me.cmbProcent3.Enabled = False
        Me.cmbProcent3.FormattingEnabled = True
        Me.cmbProcent3.Items.AddRange(New Object() {"80%", "100%"})
        Me.cmbProcent3.Location = New System.Drawing.Point(529, 62)
        Me.cmbProcent3.Name = "cmbProcent3"
        Me.cmbProcent3.Size = New System.Drawing.Size(60, 21)
        Me.cmbProcent3.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(442, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 19)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Procent:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDni3
        '
        Me.lblIlośćDni3.Location = New System.Drawing.Point(526, 29)
        Me.lblIlośćDni3.Name = "lblIlośćDni3"
        Me.lblIlośćDni3.Size = New System.Drawing.Size(63, 19)
        Me.lblIlośćDni3.TabIndex = 13
        Me.lblIlośćDni3.Text = "0"
        Me.lblIlośćDni3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(442, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 19)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Ilość dni:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(192, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 19)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Do:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo3
        '
        Me.dtpDo3.Enabled = False
        Me.dtpDo3.Location = New System.Drawing.Point(230, 64)
        Me.dtpDo3.Name = "dtpDo3"
        Me.dtpDo3.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo3.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(192, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 19)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Od:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd3
        '
        Me.dtpOd3.Enabled = False
        Me.dtpOd3.Location = New System.Drawing.Point(230, 28)
        Me.dtpOd3.Name = "dtpOd3"
        Me.dtpOd3.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd3.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox9)
        Me.GroupBox4.Controls.Add(Me.lblKomunikat4)
        Me.GroupBox4.Controls.Add(Me.lblKomunikatProcent4)
        Me.GroupBox4.Controls.Add(Me.cmbProcent4)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.lblIlośćDni4)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.dtpDo4)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.dtpOd4)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 366)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(617, 100)
        Me.GroupBox4.TabIndex = 103
        Me.GroupBox4.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnAnuluj4)
        Me.GroupBox9.Controls.Add(Me.rdbOpiekuńczy4)
        Me.GroupBox9.Controls.Add(Me.rdbZasiłek4)
        Me.GroupBox9.Controls.Add(Me.rdbWynagrodzenie4)
        Me.GroupBox9.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(180, 99)
        Me.GroupBox9.TabIndex = 24
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Zwolnienie 4"
        '
        'btnAnuluj4
        '
        Me.btnAnuluj4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj4.ForeColor = System.Drawing.Color.DarkRed
        Me.btnAnuluj4.Location = New System.Drawing.Point(156, 75)
        Me.btnAnuluj4.Name = "btnAnuluj4"
        Me.btnAnuluj4.Size = New System.Drawing.Size(20, 20)
        Me.btnAnuluj4.TabIndex = 27
        Me.btnAnuluj4.Text = "X"
        Me.btnAnuluj4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnuluj4.UseVisualStyleBackColor = True
        '
        'rdbOpiekuńczy4
        '
        Me.rdbOpiekuńczy4.AutoSize = True
        Me.rdbOpiekuńczy4.Enabled = False
        Me.rdbOpiekuńczy4.Location = New System.Drawing.Point(15, 73)
        Me.rdbOpiekuńczy4.Name = "rdbOpiekuńczy4"
        Me.rdbOpiekuńczy4.Size = New System.Drawing.Size(118, 17)
        Me.rdbOpiekuńczy4.TabIndex = 25
        Me.rdbOpiekuńczy4.TabStop = True
        Me.rdbOpiekuńczy4.Text = "Zasiłek opiekuńczy"
        Me.rdbOpiekuńczy4.UseVisualStyleBackColor = True
        '
        'rdbZasiłek4
        '
        Me.rdbZasiłek4.AutoSize = True
        Me.rdbZasiłek4.Enabled = False
        Me.rdbZasiłek4.Location = New System.Drawing.Point(15, 48)
        Me.rdbZasiłek4.Name = "rdbZasiłek4"
        Me.rdbZasiłek4.Size = New System.Drawing.Size(116, 17)
        Me.rdbZasiłek4.TabIndex = 24
        Me.rdbZasiłek4.TabStop = True
        Me.rdbZasiłek4.Text = "Zasiłek chorobowy"
        Me.rdbZasiłek4.UseVisualStyleBackColor = True
        '
        'rdbWynagrodzenie4
        '
        Me.rdbWynagrodzenie4.AutoSize = True
        Me.rdbWynagrodzenie4.Enabled = False
        Me.rdbWynagrodzenie4.Location = New System.Drawing.Point(15, 23)
        Me.rdbWynagrodzenie4.Name = "rdbWynagrodzenie4"
        Me.rdbWynagrodzenie4.Size = New System.Drawing.Size(155, 17)
        Me.rdbWynagrodzenie4.TabIndex = 23
        Me.rdbWynagrodzenie4.TabStop = True
        Me.rdbWynagrodzenie4.Text = "Wynagrodzenie chorobowe"
        Me.rdbWynagrodzenie4.UseVisualStyleBackColor = True
        '
        'lblKomunikat4
        '
        Me.lblKomunikat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikat4.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikat4.Location = New System.Drawing.Point(208, 11)
        Me.lblKomunikat4.Name = "lblKomunikat4"
        Me.lblKomunikat4.Size = New System.Drawing.Size(200, 14)
        Me.lblKomunikat4.TabIndex = 21
        Me.lblKomunikat4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKomunikatProcent4
        '
        Me.lblKomunikatProcent4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikatProcent4.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatProcent4.Location = New System.Drawing.Point(462, 83)
        Me.lblKomunikatProcent4.Name = "lblKomunikatProcent4"
        Me.lblKomunikatProcent4.Size = New System.Drawing.Size(127, 14)
        Me.lblKomunikatProcent4.TabIndex = 20
        Me.lblKomunikatProcent4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbProcent4
        '
        Me.cmbProcent4.AutoCompleteCustomSource.AddRange(New String() {"70%", "80%", "100%"})
        Me.cmbProcent4.Enabled = False
        Me.cmbProcent4.FormattingEnabled = True
        Me.cmbProcent4.Items.AddRange(New Object() {"80%", "100%"})
        Me.cmbProcent4.Location = New System.Drawing.Point(529, 62)
        Me.cmbProcent4.Name = "cmbProcent4"
        Me.cmbProcent4.Size = New System.Drawing.Size(60, 21)
        Me.cmbProcent4.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(442, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 19)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Procent:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDni4
        '
        Me.lblIlośćDni4.Location = New System.Drawing.Point(526, 29)
        Me.lblIlośćDni4.Name = "lblIlośćDni4"
        Me.lblIlośćDni4.Size = New System.Drawing.Size(63, 19)
        Me.lblIlośćDni4.TabIndex = 13
        Me.lblIlośćDni4.Text = "0"
        Me.lblIlośćDni4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(442, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 19)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Ilość dni:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(192, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 19)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Do:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo4
        '
        Me.dtpDo4.Enabled = False
        Me.dtpDo4.Location = New System.Drawing.Point(230, 64)
        Me.dtpDo4.Name = "dtpDo4"
        Me.dtpDo4.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo4.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(192, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 19)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Od:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd4
        '
        Me.dtpOd4.Enabled = False
        Me.dtpOd4.Location = New System.Drawing.Point(230, 28)
        Me.dtpOd4.Name = "dtpOd4"
        Me.dtpOd4.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd4.TabIndex = 8
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox10)
        Me.GroupBox5.Controls.Add(Me.lblKomunikat5)
        Me.GroupBox5.Controls.Add(Me.lblKomunikatProcent5)
        Me.GroupBox5.Controls.Add(Me.cmbProcent5)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.lblIlośćDni5)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.dtpDo5)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.dtpOd5)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 474)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(617, 100)
        Me.GroupBox5.TabIndex = 104
        Me.GroupBox5.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnAnuluj5)
        Me.GroupBox10.Controls.Add(Me.rdbOpiekuńczy5)
        Me.GroupBox10.Controls.Add(Me.rdbZasiłek5)
        Me.GroupBox10.Controls.Add(Me.rdbWynagrodzenie5)
        Me.GroupBox10.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(180, 99)
        Me.GroupBox10.TabIndex = 23
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Zwolnienie 5"
        '
        'btnAnuluj5
        '
        Me.btnAnuluj5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj5.ForeColor = System.Drawing.Color.DarkRed
        Me.btnAnuluj5.Location = New System.Drawing.Point(156, 75)
        Me.btnAnuluj5.Name = "btnAnuluj5"
        Me.btnAnuluj5.Size = New System.Drawing.Size(20, 20)
        Me.btnAnuluj5.TabIndex = 27
        Me.btnAnuluj5.Text = "X"
        Me.btnAnuluj5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnuluj5.UseVisualStyleBackColor = True
        '
        'rdbOpiekuńczy5
        '
        Me.rdbOpiekuńczy5.AutoSize = True
        Me.rdbOpiekuńczy5.Enabled = False
        Me.rdbOpiekuńczy5.Location = New System.Drawing.Point(15, 73)
        Me.rdbOpiekuńczy5.Name = "rdbOpiekuńczy5"
        Me.rdbOpiekuńczy5.Size = New System.Drawing.Size(118, 17)
        Me.rdbOpiekuńczy5.TabIndex = 25
        Me.rdbOpiekuńczy5.TabStop = True
        Me.rdbOpiekuńczy5.Text = "Zasiłek opiekuńczy"
        Me.rdbOpiekuńczy5.UseVisualStyleBackColor = True
        '
        'rdbZasiłek5
        '
        Me.rdbZasiłek5.AutoSize = True
        Me.rdbZasiłek5.Enabled = False
        Me.rdbZasiłek5.Location = New System.Drawing.Point(15, 48)
        Me.rdbZasiłek5.Name = "rdbZasiłek5"
        Me.rdbZasiłek5.Size = New System.Drawing.Size(116, 17)
        Me.rdbZasiłek5.TabIndex = 24
        Me.rdbZasiłek5.TabStop = True
        Me.rdbZasiłek5.Text = "Zasiłek chorobowy"
        Me.rdbZasiłek5.UseVisualStyleBackColor = True
        '
        'rdbWynagrodzenie5
        '
        Me.rdbWynagrodzenie5.AutoSize = True
        Me.rdbWynagrodzenie5.Enabled = False
        Me.rdbWynagrodzenie5.Location = New System.Drawing.Point(15, 23)
        Me.rdbWynagrodzenie5.Name = "rdbWynagrodzenie5"
        Me.rdbWynagrodzenie5.Size = New System.Drawing.Size(155, 17)
        Me.rdbWynagrodzenie5.TabIndex = 23
        Me.rdbWynagrodzenie5.TabStop = True
        Me.rdbWynagrodzenie5.Text = "Wynagrodzenie chorobowe"
        Me.rdbWynagrodzenie5.UseVisualStyleBackColor = True
        '
        'lblKomunikat5
        '
        Me.lblKomunikat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikat5.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikat5.Location = New System.Drawing.Point(208, 11)
        Me.lblKomunikat5.Name = "lblKomunikat5"
        Me.lblKomunikat5.Size = New System.Drawing.Size(200, 14)
        Me.lblKomunikat5.TabIndex = 21
        Me.lblKomunikat5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKomunikatProcent5
        '
        Me.lblKomunikatProcent5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomunikatProcent5.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatProcent5.Location = New System.Drawing.Point(462, 83)
        Me.lblKomunikatProcent5.Name = "lblKomunikatProcent5"
        Me.lblKomunikatProcent5.Size = New System.Drawing.Size(127, 14)
        Me.lblKomunikatProcent5.TabIndex = 20
        Me.lblKomunikatProcent5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbProcent5
        '
        Me.cmbProcent5.AutoCompleteCustomSource.AddRange(New String() {"70%", "80%", "100%"})
        Me.cmbProcent5.Enabled = False
        Me.cmbProcent5.FormattingEnabled = True
        Me.cmbProcent5.Items.AddRange(New Object() {"80%", "100%"})
        Me.cmbProcent5.Location = New System.Drawing.Point(529, 62)
        Me.cmbProcent5.Name = "cmbProcent5"
        Me.cmbProcent5.Size = New System.Drawing.Size(60, 21)
        Me.cmbProcent5.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(442, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 19)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Procent:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDni5
        '
        Me.lblIlośćDni5.Location = New System.Drawing.Point(526, 29)
        Me.lblIlośćDni5.Name = "lblIlośćDni5"
        Me.lblIlośćDni5.Size = New System.Drawing.Size(63, 19)
        Me.lblIlośćDni5.TabIndex = 13
        Me.lblIlośćDni5.Text = "0"
        Me.lblIlośćDni5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(442, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 19)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Ilość dni:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(192, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 19)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Do:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo5
        '
        Me.dtpDo5.Enabled = False
        Me.dtpDo5.Location = New System.Drawing.Point(230, 64)
        Me.dtpDo5.Name = "dtpDo5"
        Me.dtpDo5.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo5.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(192, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 19)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Od:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd5
        '
        Me.dtpOd5.Enabled = False
        Me.dtpOd5.Location = New System.Drawing.Point(230, 28)
        Me.dtpOd5.Name = "dtpOd5"
        Me.dtpOd5.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd5.TabIndex = 8
        '
        'lblSumaDniChoroby
        '
        Me.lblSumaDniChoroby.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaDniChoroby.Location = New System.Drawing.Point(541, 586)
        Me.lblSumaDniChoroby.Name = "lblSumaDniChoroby"
        Me.lblSumaDniChoroby.Size = New System.Drawing.Size(63, 19)
        Me.lblSumaDniChoroby.TabIndex = 106
        Me.lblSumaDniChoroby.Text = "0"
        Me.lblSumaDniChoroby.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(343, 586)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(178, 19)
        Me.Label21.TabIndex = 105
        Me.Label21.Text = "Ilość dni nieobecności razem:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnWyzerujDane
        '
        Me.btnWyzerujDane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWyzerujDane.ForeColor = System.Drawing.Color.Green
        Me.btnWyzerujDane.Location = New System.Drawing.Point(491, 627)
        Me.btnWyzerujDane.Name = "btnWyzerujDane"
        Me.btnWyzerujDane.Size = New System.Drawing.Size(141, 33)
        Me.btnWyzerujDane.TabIndex = 108
        Me.btnWyzerujDane.Text = "Wyzeruj dane"
        Me.btnWyzerujDane.UseVisualStyleBackColor = True
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(344, 626)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 117
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'frmZwolnienia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(644, 671)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.btnWyzerujDane)
        Me.Controls.Add(Me.lblSumaDniChoroby)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZwolnienia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dane zwolnień lekarskich"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
