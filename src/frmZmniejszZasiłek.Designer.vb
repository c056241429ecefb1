Partial Class frmZmniejszZasiłek
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnWyzerujDane = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.chbOpiekuńczy5 = New System.Windows.Forms.CheckBox
        Me.chbKontynuacja5 = New System.Windows.Forms.CheckBox
        Me.lblZasiłek5 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.lblPoZmniejszeniu5 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblProcent5 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.dtpDostarczenie5 = New System.Windows.Forms.DateTimePicker
        Me.Label35 = New System.Windows.Forms.Label
        Me.dtpWystawienie5 = New System.Windows.Forms.DateTimePicker
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblOpóźnienie5 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.chbZwolnienie5 = New System.Windows.Forms.CheckBox
        Me.chbZasiłek5 = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.dtpDo5 = New System.Windows.Forms.DateTimePicker
        Me.Label20 = New System.Windows.Forms.Label
        Me.dtpOd5 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chbOpiekuńczy4 = New System.Windows.Forms.CheckBox
        Me.chbKontynuacja4 = New System.Windows.Forms.CheckBox
        Me.lblZasiłek4 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lblPoZmniejszeniu4 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lblProcent4 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.dtpDostarczenie4 = New System.Windows.Forms.DateTimePicker
        Me.Label29 = New System.Windows.Forms.Label
        Me.dtpWystawienie4 = New System.Windows.Forms.DateTimePicker
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblOpóźnienie4 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.chbZwolnienie4 = New System.Windows.Forms.CheckBox
        Me.chbZasiłek4 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.dtpDo4 = New System.Windows.Forms.DateTimePicker
        Me.Label16 = New System.Windows.Forms.Label
        Me.dtpOd4 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chbOpiekuńczy3 = New System.Windows.Forms.CheckBox
        Me.chbKontynuacja3 = New System.Windows.Forms.CheckBox
        Me.lblZasiłek3 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.lblPoZmniejszeniu3 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.lblProcent3 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.dtpDostarczenie3 = New System.Windows.Forms.DateTimePicker
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpWystawienie3 = New System.Windows.Forms.DateTimePicker
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblOpóźnienie3 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.chbZwolnienie3 = New System.Windows.Forms.CheckBox
        Me.chbZasiłek3 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.dtpDo3 = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.dtpOd3 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chbOpiekuńczy2 = New System.Windows.Forms.CheckBox
        Me.chbKontynuacja2 = New System.Windows.Forms.CheckBox
        Me.lblZasiłek2 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.lblPoZmniejszeniu2 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.lblProcent2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpDostarczenie2 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpWystawienie2 = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblOpóźnienie2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.chbZwolnienie2 = New System.Windows.Forms.CheckBox
        Me.chbZasiłek2 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.dtpDo2 = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtpOd2 = New System.Windows.Forms.DateTimePicker
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chbOpiekuńczy1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.lblZasiłek1 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblPoZmniejszeniu1 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblProcent1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.dtpDostarczenie1 = New System.Windows.Forms.DateTimePicker
        Me.Label23 = New System.Windows.Forms.Label
        Me.dtpWystawienie1 = New System.Windows.Forms.DateTimePicker
        Me.chbZwolnienie1 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.chbZasiłek1 = New System.Windows.Forms.CheckBox
        Me.lblOpóźnienie1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtpDo1 = New System.Windows.Forms.DateTimePicker
        Me.lblWyliczenieTekst = New System.Windows.Forms.Label
        Me.dtpOd1 = New System.Windows.Forms.DateTimePicker
        Me.btnZapiszZamknij = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblOpikuńczyPoZmniejszeniu = New System.Windows.Forms.Label
        Me.lblOpiekuńczy = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblSumaZasiłekPoZmniejszeniu = New System.Windows.Forms.Label
        Me.lblSumaZasiłek = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnObjaśnienia = New System.Windows.Forms.Button
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnWyzerujDane
        '
        Me.btnWyzerujDane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWyzerujDane.ForeColor = System.Drawing.Color.Green
        Me.btnWyzerujDane.Location = New System.Drawing.Point(386, 633)
        Me.btnWyzerujDane.Name = "btnWyzerujDane"
        Me.btnWyzerujDane.Size = New System.Drawing.Size(141, 33)
        Me.btnWyzerujDane.TabIndex = 118
        Me.btnWyzerujDane.Text = "Wyzeruj dane"
        Me.btnWyzerujDane.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chbOpiekuńczy5)
        Me.GroupBox5.Controls.Add(Me.chbKontynuacja5)
        Me.GroupBox5.Controls.Add(Me.lblZasiłek5)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.lblPoZmniejszeniu5)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.lblProcent5)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.dtpDostarczenie5)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.dtpWystawienie5)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.lblOpóźnienie5)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.chbZwolnienie5)
        Me.GroupBox5.Controls.Add(Me.chbZasiłek5)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.dtpDo5)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.dtpOd5)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 475)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1108, 100)
        Me.GroupBox5.TabIndex = 115
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Zwolnienie 5"
        '
        'chbOpiekuńczy5
        '
        Me.chbOpiekuńczy5.AutoSize = True
        Me.chbOpiekuńczy5.Enabled = False
        Me.chbOpiekuńczy5.Location = New System.Drawing.Point(24, 77)
        Me.chbOpiekuńczy5.Name = "chbOpiekuńczy5"
        Me.chbOpiekuńczy5.Size = New System.Drawing.Size(119, 17)
        Me.chbOpiekuńczy5.TabIndex = 39
        Me.chbOpiekuńczy5.Text = "Zasiłek opiekuńczy"
        Me.chbOpiekuńczy5.UseVisualStyleBackColor = True
        '
        'chbKontynuacja5
        '
        Me.chbKontynuacja5.AutoSize = True
        Me.chbKontynuacja5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja5.Location = New System.Drawing.Point(891, 19)
        Me.chbKontynuacja5.Name = "chbKontynuacja5"
        Me.chbKontynuacja5.Size = New System.Drawing.Size(204, 17)
        Me.chbKontynuacja5.TabIndex = 38
        Me.chbKontynuacja5.Text = "Kontynuacja poprzedniego zwolnienia"
        Me.chbKontynuacja5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja5.UseVisualStyleBackColor = True
        '
        'lblZasiłek5
        '
        Me.lblZasiłek5.Location = New System.Drawing.Point(1009, 43)
        Me.lblZasiłek5.Name = "lblZasiłek5"
        Me.lblZasiłek5.Size = New System.Drawing.Size(86, 19)
        Me.lblZasiłek5.TabIndex = 37
        Me.lblZasiłek5.Text = "0"
        Me.lblZasiłek5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(929, 42)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(74, 19)
        Me.Label57.TabIndex = 36
        Me.Label57.Text = "Zasiłek:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPoZmniejszeniu5
        '
        Me.lblPoZmniejszeniu5.Location = New System.Drawing.Point(1012, 66)
        Me.lblPoZmniejszeniu5.Name = "lblPoZmniejszeniu5"
        Me.lblPoZmniejszeniu5.Size = New System.Drawing.Size(83, 19)
        Me.lblPoZmniejszeniu5.TabIndex = 35
        Me.lblPoZmniejszeniu5.Text = "0"
        Me.lblPoZmniejszeniu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(909, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(94, 19)
        Me.Label59.TabIndex = 34
        Me.Label59.Text = "Po zmniejszeniu:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent5
        '
        Me.lblProcent5.Location = New System.Drawing.Point(840, 42)
        Me.lblProcent5.Name = "lblProcent5"
        Me.lblProcent5.Size = New System.Drawing.Size(53, 19)
        Me.lblProcent5.TabIndex = 33
        Me.lblProcent5.Text = "0"
        Me.lblProcent5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(414, 66)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 19)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "Data dostarczenia:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDostarczenie5
        '
        Me.dtpDostarczenie5.Location = New System.Drawing.Point(523, 65)
        Me.dtpDostarczenie5.Name = "dtpDostarczenie5"
        Me.dtpDostarczenie5.Size = New System.Drawing.Size(200, 20)
        Me.dtpDostarczenie5.TabIndex = 31
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(414, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 19)
        Me.Label35.TabIndex = 30
        Me.Label35.Text = "Data wystawienia:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpWystawienie5
        '
        Me.dtpWystawienie5.Location = New System.Drawing.Point(523, 29)
        Me.dtpWystawienie5.Name = "dtpWystawienie5"
        Me.dtpWystawienie5.Size = New System.Drawing.Size(200, 20)
        Me.dtpWystawienie5.TabIndex = 29
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(760, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 19)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Procent:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpóźnienie5
        '
        Me.lblOpóźnienie5.Location = New System.Drawing.Point(863, 66)
        Me.lblOpóźnienie5.Name = "lblOpóźnienie5"
        Me.lblOpóźnienie5.Size = New System.Drawing.Size(30, 19)
        Me.lblOpóźnienie5.TabIndex = 27
        Me.lblOpóźnienie5.Text = "0"
        Me.lblOpóźnienie5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(740, 66)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(94, 19)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "Opóźnienie dni:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbZwolnienie5
        '
        Me.chbZwolnienie5.AutoSize = True
        Me.chbZwolnienie5.Enabled = False
        Me.chbZwolnienie5.Location = New System.Drawing.Point(24, 33)
        Me.chbZwolnienie5.Name = "chbZwolnienie5"
        Me.chbZwolnienie5.Size = New System.Drawing.Size(86, 17)
        Me.chbZwolnienie5.TabIndex = 18
        Me.chbZwolnienie5.Text = "Zwolnienie 5"
        Me.chbZwolnienie5.UseVisualStyleBackColor = True
        '
        'chbZasiłek5
        '
        Me.chbZasiłek5.AutoSize = True
        Me.chbZasiłek5.Enabled = False
        Me.chbZasiłek5.Location = New System.Drawing.Point(24, 55)
        Me.chbZasiłek5.Name = "chbZasiłek5"
        Me.chbZasiłek5.Size = New System.Drawing.Size(117, 17)
        Me.chbZasiłek5.TabIndex = 14
        Me.chbZasiłek5.Text = "Zasiłek chorobowy"
        Me.chbZasiłek5.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(150, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 19)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Do:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo5
        '
        Me.dtpDo5.Enabled = False
        Me.dtpDo5.Location = New System.Drawing.Point(188, 66)
        Me.dtpDo5.Name = "dtpDo5"
        Me.dtpDo5.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo5.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(150, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 19)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Od:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd5
        '
        Me.dtpOd5.Enabled = False
        Me.dtpOd5.Location = New System.Drawing.Point(188, 30)
        Me.dtpOd5.Name = "dtpOd5"
        Me.dtpOd5.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd5.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chbOpiekuńczy4)
        Me.GroupBox4.Controls.Add(Me.chbKontynuacja4)
        Me.GroupBox4.Controls.Add(Me.lblZasiłek4)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.lblPoZmniejszeniu4)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.lblProcent4)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.dtpDostarczenie4)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.dtpWystawienie4)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.lblOpóźnienie4)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.chbZwolnienie4)
        Me.GroupBox4.Controls.Add(Me.chbZasiłek4)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.dtpDo4)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.dtpOd4)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 367)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1108, 100)
        Me.GroupBox4.TabIndex = 114
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zwolnienie 4"
        '
        'chbOpiekuńczy4
        '
        Me.chbOpiekuńczy4.AutoSize = True
        Me.chbOpiekuńczy4.Enabled = False
        Me.chbOpiekuńczy4.Location = New System.Drawing.Point(24, 77)
        Me.chbOpiekuńczy4.Name = "chbOpiekuńczy4"
        Me.chbOpiekuńczy4.Size = New System.Drawing.Size(119, 17)
        Me.chbOpiekuńczy4.TabIndex = 39
        Me.chbOpiekuńczy4.Text = "Zasiłek opiekuńczy"
        Me.chbOpiekuńczy4.UseVisualStyleBackColor = True
        '
        'chbKontynuacja4
        '
        Me.chbKontynuacja4.AutoSize = True
        Me.chbKontynuacja4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja4.Location = New System.Drawing.Point(891, 19)
        Me.chbKontynuacja4.Name = "chbKontynuacja4"
        Me.chbKontynuacja4.Size = New System.Drawing.Size(204, 17)
        Me.chbKontynuacja4.TabIndex = 38
        Me.chbKontynuacja4.Text = "Kontynuacja poprzedniego zwolnienia"
        Me.chbKontynuacja4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja4.UseVisualStyleBackColor = True
        '
        'lblZasiłek4
        '
        Me.lblZasiłek4.Location = New System.Drawing.Point(1009, 44)
        Me.lblZasiłek4.Name = "lblZasiłek4"
        Me.lblZasiłek4.Size = New System.Drawing.Size(86, 19)
        Me.lblZasiłek4.TabIndex = 37
        Me.lblZasiłek4.Text = "0"
        Me.lblZasiłek4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(929, 43)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(74, 19)
        Me.Label52.TabIndex = 36
        Me.Label52.Text = "Zasiłek:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPoZmniejszeniu4
        '
        Me.lblPoZmniejszeniu4.Location = New System.Drawing.Point(1012, 69)
        Me.lblPoZmniejszeniu4.Name = "lblPoZmniejszeniu4"
        Me.lblPoZmniejszeniu4.Size = New System.Drawing.Size(83, 19)
        Me.lblPoZmniejszeniu4.TabIndex = 35
        Me.lblPoZmniejszeniu4.Text = "0"
        Me.lblPoZmniejszeniu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(909, 69)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(94, 19)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "Po zmniejszeniu:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent4
        '
        Me.lblProcent4.Location = New System.Drawing.Point(840, 42)
        Me.lblProcent4.Name = "lblProcent4"
        Me.lblProcent4.Size = New System.Drawing.Size(53, 19)
        Me.lblProcent4.TabIndex = 33
        Me.lblProcent4.Text = "0"
        Me.lblProcent4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(414, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 19)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "Data dostarczenia:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDostarczenie4
        '
        Me.dtpDostarczenie4.Location = New System.Drawing.Point(523, 65)
        Me.dtpDostarczenie4.Name = "dtpDostarczenie4"
        Me.dtpDostarczenie4.Size = New System.Drawing.Size(200, 20)
        Me.dtpDostarczenie4.TabIndex = 31
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(414, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 19)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "Data wystawienia:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpWystawienie4
        '
        Me.dtpWystawienie4.Location = New System.Drawing.Point(523, 29)
        Me.dtpWystawienie4.Name = "dtpWystawienie4"
        Me.dtpWystawienie4.Size = New System.Drawing.Size(200, 20)
        Me.dtpWystawienie4.TabIndex = 29
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(760, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 19)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Procent:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpóźnienie4
        '
        Me.lblOpóźnienie4.Location = New System.Drawing.Point(863, 66)
        Me.lblOpóźnienie4.Name = "lblOpóźnienie4"
        Me.lblOpóźnienie4.Size = New System.Drawing.Size(30, 19)
        Me.lblOpóźnienie4.TabIndex = 27
        Me.lblOpóźnienie4.Text = "0"
        Me.lblOpóźnienie4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(740, 66)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 19)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "Opóźnienie dni:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbZwolnienie4
        '
        Me.chbZwolnienie4.AutoSize = True
        Me.chbZwolnienie4.Enabled = False
        Me.chbZwolnienie4.Location = New System.Drawing.Point(24, 33)
        Me.chbZwolnienie4.Name = "chbZwolnienie4"
        Me.chbZwolnienie4.Size = New System.Drawing.Size(86, 17)
        Me.chbZwolnienie4.TabIndex = 18
        Me.chbZwolnienie4.Text = "Zwolnienie 4"
        Me.chbZwolnienie4.UseVisualStyleBackColor = True
        '
        'chbZasiłek4
        '
        Me.chbZasiłek4.AutoSize = True
        Me.chbZasiłek4.Enabled = False
        Me.chbZasiłek4.Location = New System.Drawing.Point(24, 55)
        Me.chbZasiłek4.Name = "chbZasiłek4"
        Me.chbZasiłek4.Size = New System.Drawing.Size(117, 17)
        Me.chbZasiłek4.TabIndex = 14
        Me.chbZasiłek4.Text = "Zasiłek chorobowy"
        Me.chbZasiłek4.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(150, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 19)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Do:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo4
        '
        Me.dtpDo4.Enabled = False
        Me.dtpDo4.Location = New System.Drawing.Point(188, 66)
        Me.dtpDo4.Name = "dtpDo4"
        Me.dtpDo4.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo4.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(150, 31)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 19)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Od:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd4
        '
        Me.dtpOd4.Enabled = False
        Me.dtpOd4.Location = New System.Drawing.Point(188, 30)
        Me.dtpOd4.Name = "dtpOd4"
        Me.dtpOd4.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd4.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chbOpiekuńczy3)
        Me.GroupBox3.Controls.Add(Me.chbKontynuacja3)
        Me.GroupBox3.Controls.Add(Me.lblZasiłek3)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.lblPoZmniejszeniu3)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.lblProcent3)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.dtpDostarczenie3)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.dtpWystawienie3)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.lblOpóźnienie3)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.chbZwolnienie3)
        Me.GroupBox3.Controls.Add(Me.chbZasiłek3)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.dtpDo3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.dtpOd3)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 259)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1108, 100)
        Me.GroupBox3.TabIndex = 113
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Zwolnienie 3"
        '
        'chbOpiekuńczy3
        '
        Me.chbOpiekuńczy3.AutoSize = True
        Me.chbOpiekuńczy3.Enabled = False
        Me.chbOpiekuńczy3.Location = New System.Drawing.Point(24, 77)
        Me.chbOpiekuńczy3.Name = "chbOpiekuńczy3"
        Me.chbOpiekuńczy3.Size = New System.Drawing.Size(119, 17)
        Me.chbOpiekuńczy3.TabIndex = 39
        Me.chbOpiekuńczy3.Text = "Zasiłek opiekuńczy"
        Me.chbOpiekuńczy3.UseVisualStyleBackColor = True
        '
        'chbKontynuacja3
        '
        Me.chbKontynuacja3.AutoSize = True
        Me.chbKontynuacja3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja3.Location = New System.Drawing.Point(891, 18)
        Me.chbKontynuacja3.Name = "chbKontynuacja3"
        Me.chbKontynuacja3.Size = New System.Drawing.Size(204, 17)
        Me.chbKontynuacja3.TabIndex = 38
        Me.chbKontynuacja3.Text = "Kontynuacja poprzedniego zwolnienia"
        Me.chbKontynuacja3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja3.UseVisualStyleBackColor = True
        '
        'lblZasiłek3
        '
        Me.lblZasiłek3.Location = New System.Drawing.Point(1009, 42)
        Me.lblZasiłek3.Name = "lblZasiłek3"
        Me.lblZasiłek3.Size = New System.Drawing.Size(86, 19)
        Me.lblZasiłek3.TabIndex = 37
        Me.lblZasiłek3.Text = "0"
        Me.lblZasiłek3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(929, 42)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(74, 19)
        Me.Label48.TabIndex = 36
        Me.Label48.Text = "Zasiłek:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPoZmniejszeniu3
        '
        Me.lblPoZmniejszeniu3.Location = New System.Drawing.Point(1012, 68)
        Me.lblPoZmniejszeniu3.Name = "lblPoZmniejszeniu3"
        Me.lblPoZmniejszeniu3.Size = New System.Drawing.Size(83, 19)
        Me.lblPoZmniejszeniu3.TabIndex = 35
        Me.lblPoZmniejszeniu3.Text = "0"
        Me.lblPoZmniejszeniu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(909, 66)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(94, 19)
        Me.Label50.TabIndex = 34
        Me.Label50.Text = "Po zmniejszeniu:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent3
        '
        Me.lblProcent3.Location = New System.Drawing.Point(840, 42)
        Me.lblProcent3.Name = "lblProcent3"
        Me.lblProcent3.Size = New System.Drawing.Size(53, 19)
        Me.lblProcent3.TabIndex = 33
        Me.lblProcent3.Text = "0"
        Me.lblProcent3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(414, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 19)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Data dostarczenia:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDostarczenie3
        '
        Me.dtpDostarczenie3.Location = New System.Drawing.Point(523, 65)
        Me.dtpDostarczenie3.Name = "dtpDostarczenie3"
        Me.dtpDostarczenie3.Size = New System.Drawing.Size(200, 20)
        Me.dtpDostarczenie3.TabIndex = 31
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(414, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 19)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Data wystawienia:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpWystawienie3
        '
        Me.dtpWystawienie3.Location = New System.Drawing.Point(523, 29)
        Me.dtpWystawienie3.Name = "dtpWystawienie3"
        Me.dtpWystawienie3.Size = New System.Drawing.Size(200, 20)
        Me.dtpWystawienie3.TabIndex = 29
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(760, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 19)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Procent:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpóźnienie3
        '
        Me.lblOpóźnienie3.Location = New System.Drawing.Point(863, 66)
        Me.lblOpóźnienie3.Name = "lblOpóźnienie3"
        Me.lblOpóźnienie3.Size = New System.Drawing.Size(30, 19)
        Me.lblOpóźnienie3.TabIndex = 27
        Me.lblOpóźnienie3.Text = "0"
        Me.lblOpóźnienie3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(740, 66)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(94, 19)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Opóźnienie dni:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbZwolnienie3
        '
        Me.chbZwolnienie3.AutoSize = True
        Me.chbZwolnienie3.Enabled = False
        Me.chbZwolnienie3.Location = New System.Drawing.Point(24, 33)
        Me.chbZwolnienie3.Name = "chbZwolnienie3"
        Me.chbZwolnienie3.Size = New System.Drawing.Size(86, 17)
        Me.chbZwolnienie3.TabIndex = 18
        Me.chbZwolnienie3.Text = "Zwolnienie 3"
        Me.chbZwolnienie3.UseVisualStyleBackColor = True
        '
        'chbZasiłek3
        '
        Me.chbZasiłek3.AutoSize = True
        Me.chbZasiłek3.Enabled = False
        Me.chbZasiłek3.Location = New System.Drawing.Point(24, 55)
        Me.chbZasiłek3.Name = "chbZasiłek3"
        Me.chbZasiłek3.Size = New System.Drawing.Size(117, 17)
        Me.chbZasiłek3.TabIndex = 14
        Me.chbZasiłek3.Text = "Zasiłek chorobowy"
        Me.chbZasiłek3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(150, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 19)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Do:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo3
        '
        Me.dtpDo3.Enabled = False
        Me.dtpDo3.Location = New System.Drawing.Point(188, 66)
        Me.dtpDo3.Name = "dtpDo3"
        Me.dtpDo3.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo3.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(150, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 19)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Od:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd3
        '
        Me.dtpOd3.Enabled = False
        Me.dtpOd3.Location = New System.Drawing.Point(188, 30)
        Me.dtpOd3.Name = "dtpOd3"
        Me.dtpOd3.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd3.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chbOpiekuńczy2)
        Me.GroupBox2.Controls.Add(Me.chbKontynuacja2)
        Me.GroupBox2.Controls.Add(Me.lblZasiłek2)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.lblPoZmniejszeniu2)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.lblProcent2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.dtpDostarczenie2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.dtpWystawienie2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lblOpóźnienie2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.chbZwolnienie2)
        Me.GroupBox2.Controls.Add(Me.chbZasiłek2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.dtpDo2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.dtpOd2)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1108, 100)
        Me.GroupBox2.TabIndex = 112
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zwolnienie 2"
        '
        'chbOpiekuńczy2
        '
        Me.chbOpiekuńczy2.AutoSize = True
        Me.chbOpiekuńczy2.Enabled = False
        Me.chbOpiekuńczy2.Location = New System.Drawing.Point(24, 77)
        Me.chbOpiekuńczy2.Name = "chbOpiekuńczy2"
        Me.chbOpiekuńczy2.Size = New System.Drawing.Size(119, 17)
        Me.chbOpiekuńczy2.TabIndex = 38
        Me.chbOpiekuńczy2.Text = "Zasiłek opiekuńczy"
        Me.chbOpiekuńczy2.UseVisualStyleBackColor = True
        '
        'chbKontynuacja2
        '
        Me.chbKontynuacja2.AutoSize = True
        Me.chbKontynuacja2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja2.Location = New System.Drawing.Point(891, 17)
        Me.chbKontynuacja2.Name = "chbKontynuacja2"
        Me.chbKontynuacja2.Size = New System.Drawing.Size(204, 17)
        Me.chbKontynuacja2.TabIndex = 30
        Me.chbKontynuacja2.Text = "Kontynuacja poprzedniego zwolnienia"
        Me.chbKontynuacja2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbKontynuacja2.UseVisualStyleBackColor = True
        '
        'lblZasiłek2
        '
        Me.lblZasiłek2.Location = New System.Drawing.Point(1009, 42)
        Me.lblZasiłek2.Name = "lblZasiłek2"
        Me.lblZasiłek2.Size = New System.Drawing.Size(86, 19)
        Me.lblZasiłek2.TabIndex = 37
        Me.lblZasiłek2.Text = "0"
        Me.lblZasiłek2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(929, 42)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 19)
        Me.Label44.TabIndex = 36
        Me.Label44.Text = "Zasiłek:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPoZmniejszeniu2
        '
        Me.lblPoZmniejszeniu2.Location = New System.Drawing.Point(1012, 67)
        Me.lblPoZmniejszeniu2.Name = "lblPoZmniejszeniu2"
        Me.lblPoZmniejszeniu2.Size = New System.Drawing.Size(83, 19)
        Me.lblPoZmniejszeniu2.TabIndex = 35
        Me.lblPoZmniejszeniu2.Text = "0"
        Me.lblPoZmniejszeniu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(909, 67)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(94, 19)
        Me.Label46.TabIndex = 34
        Me.Label46.Text = "Po zmniejszeniu:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent2
        '
        Me.lblProcent2.Location = New System.Drawing.Point(840, 42)
        Me.lblProcent2.Name = "lblProcent2"
        Me.lblProcent2.Size = New System.Drawing.Size(53, 19)
        Me.lblProcent2.TabIndex = 33
        Me.lblProcent2.Text = "0"
        Me.lblProcent2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(414, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 19)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Data dostarczenia:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDostarczenie2
        '
        Me.dtpDostarczenie2.Location = New System.Drawing.Point(523, 65)
        Me.dtpDostarczenie2.Name = "dtpDostarczenie2"
        Me.dtpDostarczenie2.Size = New System.Drawing.Size(200, 20)
        Me.dtpDostarczenie2.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(414, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 19)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Data wystawienia:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpWystawienie2
        '
        Me.dtpWystawienie2.Location = New System.Drawing.Point(523, 29)
        Me.dtpWystawienie2.Name = "dtpWystawienie2"
        Me.dtpWystawienie2.Size = New System.Drawing.Size(200, 20)
        Me.dtpWystawienie2.TabIndex = 29
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(760, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 19)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Procent:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpóźnienie2
        '
        Me.lblOpóźnienie2.Location = New System.Drawing.Point(863, 66)
        Me.lblOpóźnienie2.Name = "lblOpóźnienie2"
        Me.lblOpóźnienie2.Size = New System.Drawing.Size(30, 19)
        Me.lblOpóźnienie2.TabIndex = 27
        Me.lblOpóźnienie2.Text = "0"
        Me.lblOpóźnienie2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(740, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 19)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Opóźnienie dni:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbZwolnienie2
        '
        Me.chbZwolnienie2.AutoSize = True
        Me.chbZwolnienie2.Enabled = False
        Me.chbZwolnienie2.Location = New System.Drawing.Point(24, 33)
        Me.chbZwolnienie2.Name = "chbZwolnienie2"
        Me.chbZwolnienie2.Size = New System.Drawing.Size(86, 17)
        Me.chbZwolnienie2.TabIndex = 18
        Me.chbZwolnienie2.Text = "Zwolnienie 2"
        Me.chbZwolnienie2.UseVisualStyleBackColor = True
        '
        'chbZasiłek2
        '
        Me.chbZasiłek2.AutoSize = True
        Me.chbZasiłek2.Enabled = False
        Me.chbZasiłek2.Location = New System.Drawing.Point(24, 55)
        Me.chbZasiłek2.Name = "chbZasiłek2"
        Me.chbZasiłek2.Size = New System.Drawing.Size(117, 17)
        Me.chbZasiłek2.TabIndex = 14
        Me.chbZasiłek2.Text = "Zasiłek chorobowy"
        Me.chbZasiłek2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(150, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 19)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Do:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo2
        '
        Me.dtpDo2.Enabled = False
        Me.dtpDo2.Location = New System.Drawing.Point(188, 66)
        Me.dtpDo2.Name = "dtpDo2"
        Me.dtpDo2.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo2.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(150, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 19)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Od:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd2
        '
        Me.dtpOd2.Enabled = False
        Me.dtpOd2.Location = New System.Drawing.Point(188, 30)
        Me.dtpOd2.Name = "dtpOd2"
        Me.dtpOd2.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd2.TabIndex = 8
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(409, 10)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(316, 34)
        Me.Label53.TabIndex = 111
        Me.Label53.Text = "Dane zwolnień lekarskich"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.chbOpiekuńczy1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.lblZasiłek1)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.lblPoZmniejszeniu1)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.lblProcent1)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.dtpDostarczenie1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.dtpWystawienie1)
        Me.GroupBox1.Controls.Add(Me.chbZwolnienie1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.chbZasiłek1)
        Me.GroupBox1.Controls.Add(Me.lblOpóźnienie1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dtpDo1)
        Me.GroupBox1.Controls.Add(Me.lblWyliczenieTekst)
        Me.GroupBox1.Controls.Add(Me.dtpOd1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1108, 100)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zwolnienie 1"
        '
        'chbOpiekuńczy1
        '
        Me.chbOpiekuńczy1.AutoSize = True
        Me.chbOpiekuńczy1.Enabled = False
        Me.chbOpiekuńczy1.Location = New System.Drawing.Point(24, 77)
        Me.chbOpiekuńczy1.Name = "chbOpiekuńczy1"
        Me.chbOpiekuńczy1.Size = New System.Drawing.Size(119, 17)
        Me.chbOpiekuńczy1.TabIndex = 30
        Me.chbOpiekuńczy1.Text = "Zasiłek opiekuńczy"
        Me.chbOpiekuńczy1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(24, 78)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox2.TabIndex = 31
        Me.CheckBox2.Text = "Zasiłek chorobowy"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(24, 78)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox3.TabIndex = 32
        Me.CheckBox3.Text = "Zasiłek chorobowy"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(24, 78)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox4.TabIndex = 33
        Me.CheckBox4.Text = "Zasiłek chorobowy"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(24, 78)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox5.TabIndex = 34
        Me.CheckBox5.Text = "Zasiłek chorobowy"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'lblZasiłek1
        '
        Me.lblZasiłek1.Location = New System.Drawing.Point(1009, 43)
        Me.lblZasiłek1.Name = "lblZasiłek1"
        Me.lblZasiłek1.Size = New System.Drawing.Size(86, 19)
        Me.lblZasiłek1.TabIndex = 29
        Me.lblZasiłek1.Text = "0"
        Me.lblZasiłek1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(929, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(74, 19)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Zasiłek:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPoZmniejszeniu1
        '
        Me.lblPoZmniejszeniu1.Location = New System.Drawing.Point(1012, 67)
        Me.lblPoZmniejszeniu1.Name = "lblPoZmniejszeniu1"
        Me.lblPoZmniejszeniu1.Size = New System.Drawing.Size(83, 19)
        Me.lblPoZmniejszeniu1.TabIndex = 27
        Me.lblPoZmniejszeniu1.Text = "0"
        Me.lblPoZmniejszeniu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(909, 67)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 19)
        Me.Label42.TabIndex = 26
        Me.Label42.Text = "Po zmniejszeniu:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent1
        '
        Me.lblProcent1.Location = New System.Drawing.Point(840, 43)
        Me.lblProcent1.Name = "lblProcent1"
        Me.lblProcent1.Size = New System.Drawing.Size(53, 19)
        Me.lblProcent1.TabIndex = 25
        Me.lblProcent1.Text = "0"
        Me.lblProcent1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(414, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 19)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Data dostarczenia:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDostarczenie1
        '
        Me.dtpDostarczenie1.Location = New System.Drawing.Point(523, 66)
        Me.dtpDostarczenie1.Name = "dtpDostarczenie1"
        Me.dtpDostarczenie1.Size = New System.Drawing.Size(200, 20)
        Me.dtpDostarczenie1.TabIndex = 22
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(414, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 19)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "Data wystawienia:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpWystawienie1
        '
        Me.dtpWystawienie1.Location = New System.Drawing.Point(523, 30)
        Me.dtpWystawienie1.Name = "dtpWystawienie1"
        Me.dtpWystawienie1.Size = New System.Drawing.Size(200, 20)
        Me.dtpWystawienie1.TabIndex = 20
        '
        'chbZwolnienie1
        '
        Me.chbZwolnienie1.AutoSize = True
        Me.chbZwolnienie1.Enabled = False
        Me.chbZwolnienie1.Location = New System.Drawing.Point(24, 33)
        Me.chbZwolnienie1.Name = "chbZwolnienie1"
        Me.chbZwolnienie1.Size = New System.Drawing.Size(86, 17)
        Me.chbZwolnienie1.TabIndex = 17
        Me.chbZwolnienie1.Text = "Zwolnienie 1"
        Me.chbZwolnienie1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(760, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 19)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Procent:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbZasiłek1
        '
        Me.chbZasiłek1.AutoSize = True
        Me.chbZasiłek1.Enabled = False
        Me.chbZasiłek1.Location = New System.Drawing.Point(24, 55)
        Me.chbZasiłek1.Name = "chbZasiłek1"
        Me.chbZasiłek1.Size = New System.Drawing.Size(117, 17)
        Me.chbZasiłek1.TabIndex = 14
        Me.chbZasiłek1.Text = "Zasiłek chorobowy"
        Me.chbZasiłek1.UseVisualStyleBackColor = True
        '
        'lblOpóźnienie1
        '
        Me.lblOpóźnienie1.Location = New System.Drawing.Point(863, 67)
        Me.lblOpóźnienie1.Name = "lblOpóźnienie1"
        Me.lblOpóźnienie1.Size = New System.Drawing.Size(30, 19)
        Me.lblOpóźnienie1.TabIndex = 13
        Me.lblOpóźnienie1.Text = "0"
        Me.lblOpóźnienie1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(740, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 19)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Opóźnienie dni:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(150, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 19)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Do:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDo1
        '
        Me.dtpDo1.Enabled = False
        Me.dtpDo1.Location = New System.Drawing.Point(188, 67)
        Me.dtpDo1.Name = "dtpDo1"
        Me.dtpDo1.Size = New System.Drawing.Size(200, 20)
        Me.dtpDo1.TabIndex = 10
        '
        'lblWyliczenieTekst
        '
        Me.lblWyliczenieTekst.Location = New System.Drawing.Point(150, 31)
        Me.lblWyliczenieTekst.Name = "lblWyliczenieTekst"
        Me.lblWyliczenieTekst.Size = New System.Drawing.Size(32, 19)
        Me.lblWyliczenieTekst.TabIndex = 9
        Me.lblWyliczenieTekst.Text = "Od:"
        Me.lblWyliczenieTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpOd1
        '
        Me.dtpOd1.Enabled = False
        Me.dtpOd1.Location = New System.Drawing.Point(188, 30)
        Me.dtpOd1.Name = "dtpOd1"
        Me.dtpOd1.Size = New System.Drawing.Size(200, 20)
        Me.dtpOd1.TabIndex = 8
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(14, 632)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 109
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(12, 578)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(345, 19)
        Me.Label60.TabIndex = 119
        Me.Label60.Text = "Opcja zmniejszenia zasiłku jest dostępna jedynie do 31 grudnia 2017 r."
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox6.Controls.Add(Me.lblOpikuńczyPoZmniejszeniu)
        Me.GroupBox6.Controls.Add(Me.lblOpiekuńczy)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.lblSumaZasiłekPoZmniejszeniu)
        Me.GroupBox6.Controls.Add(Me.lblSumaZasiłek)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Location = New System.Drawing.Point(570, 564)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(552, 102)
        Me.GroupBox6.TabIndex = 120
        Me.GroupBox6.TabStop = False
        '
        'lblOpikuńczyPoZmniejszeniu
        '
        Me.lblOpikuńczyPoZmniejszeniu.BackColor = System.Drawing.Color.RosyBrown
        Me.lblOpikuńczyPoZmniejszeniu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpikuńczyPoZmniejszeniu.Location = New System.Drawing.Point(453, 73)
        Me.lblOpikuńczyPoZmniejszeniu.Name = "lblOpikuńczyPoZmniejszeniu"
        Me.lblOpikuńczyPoZmniejszeniu.Size = New System.Drawing.Size(86, 19)
        Me.lblOpikuńczyPoZmniejszeniu.TabIndex = 43
        Me.lblOpikuńczyPoZmniejszeniu.Text = "0"
        Me.lblOpikuńczyPoZmniejszeniu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpiekuńczy
        '
        Me.lblOpiekuńczy.BackColor = System.Drawing.Color.RosyBrown
        Me.lblOpiekuńczy.Location = New System.Drawing.Point(453, 48)
        Me.lblOpiekuńczy.Name = "lblOpiekuńczy"
        Me.lblOpiekuńczy.Size = New System.Drawing.Size(86, 19)
        Me.lblOpiekuńczy.TabIndex = 42
        Me.lblOpiekuńczy.Text = "0"
        Me.lblOpiekuńczy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.RosyBrown
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(459, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 19)
        Me.Label24.TabIndex = 41
        Me.Label24.Text = "opiekuńczy"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSalmon
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(269, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 19)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "chorobowy"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaZasiłekPoZmniejszeniu
        '
        Me.lblSumaZasiłekPoZmniejszeniu.BackColor = System.Drawing.Color.LightSalmon
        Me.lblSumaZasiłekPoZmniejszeniu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZasiłekPoZmniejszeniu.Location = New System.Drawing.Point(251, 73)
        Me.lblSumaZasiłekPoZmniejszeniu.Name = "lblSumaZasiłekPoZmniejszeniu"
        Me.lblSumaZasiłekPoZmniejszeniu.Size = New System.Drawing.Size(86, 19)
        Me.lblSumaZasiłekPoZmniejszeniu.TabIndex = 39
        Me.lblSumaZasiłekPoZmniejszeniu.Text = "0"
        Me.lblSumaZasiłekPoZmniejszeniu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaZasiłek
        '
        Me.lblSumaZasiłek.BackColor = System.Drawing.Color.LightSalmon
        Me.lblSumaZasiłek.Location = New System.Drawing.Point(251, 48)
        Me.lblSumaZasiłek.Name = "lblSumaZasiłek"
        Me.lblSumaZasiłek.Size = New System.Drawing.Size(86, 19)
        Me.lblSumaZasiłek.TabIndex = 38
        Me.lblSumaZasiłek.Text = "0"
        Me.lblSumaZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(191, 19)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Łącznie zasiłek po zmniejszeniu:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 19)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Łacznie zasiłek przed zmniejszeniem:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.RosyBrown
        Me.GroupBox8.Location = New System.Drawing.Point(384, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(168, 101)
        Me.GroupBox8.TabIndex = 44
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox7.Location = New System.Drawing.Point(217, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(168, 101)
        Me.GroupBox7.TabIndex = 45
        Me.GroupBox7.TabStop = False
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(200, 633)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 127
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'frmZmniejszZasiłek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1134, 681)
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.btnWyzerujDane)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.GroupBox6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZmniejszZasiłek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zmniejszenie wartości zasiłku chorobowego"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
