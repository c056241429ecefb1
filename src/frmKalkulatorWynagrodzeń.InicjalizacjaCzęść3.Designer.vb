Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtKwiecień.Location = New System.Drawing.Point(169, 124)
        Me.txtKwiecień.MaxLength = 10
        Me.txtKwiecień.Name = "txtKwiecień"
        Me.txtKwiecień.Size = New System.Drawing.Size(74, 20)
        Me.txtKwiecień.TabIndex = 15
        Me.txtKwiecień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMaj
        '
        Me.txtMaj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMaj.Location = New System.Drawing.Point(169, 147)
        Me.txtMaj.MaxLength = 10
        Me.txtMaj.Name = "txtMaj"
        Me.txtMaj.Size = New System.Drawing.Size(74, 20)
        Me.txtMaj.TabIndex = 16
        Me.txtMaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCzerwiec
        '
        Me.txtCzerwiec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCzerwiec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCzerwiec.Location = New System.Drawing.Point(169, 170)
        Me.txtCzerwiec.MaxLength = 10
        Me.txtCzerwiec.Name = "txtCzerwiec"
        Me.txtCzerwiec.Size = New System.Drawing.Size(74, 20)
        Me.txtCzerwiec.TabIndex = 17
        Me.txtCzerwiec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLipiec
        '
        Me.txtLipiec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLipiec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLipiec.Location = New System.Drawing.Point(169, 193)
        Me.txtLipiec.MaxLength = 10
        Me.txtLipiec.Name = "txtLipiec"
        Me.txtLipiec.Size = New System.Drawing.Size(74, 20)
        Me.txtLipiec.TabIndex = 18
        Me.txtLipiec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSierpień
        '
        Me.txtSierpień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSierpień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSierpień.Location = New System.Drawing.Point(169, 216)
        Me.txtSierpień.MaxLength = 10
        Me.txtSierpień.Name = "txtSierpień"
        Me.txtSierpień.Size = New System.Drawing.Size(74, 20)
        Me.txtSierpień.TabIndex = 19
        Me.txtSierpień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWrzesień
        '
        Me.txtWrzesień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWrzesień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWrzesień.Location = New System.Drawing.Point(169, 239)
        Me.txtWrzesień.MaxLength = 10
        Me.txtWrzesień.Name = "txtWrzesień"
        Me.txtWrzesień.Size = New System.Drawing.Size(74, 20)
        Me.txtWrzesień.TabIndex = 20
        Me.txtWrzesień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPaździernik
        '
        Me.txtPaździernik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaździernik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPaździernik.Location = New System.Drawing.Point(169, 262)
        Me.txtPaździernik.MaxLength = 10
        Me.txtPaździernik.Name = "txtPaździernik"
        Me.txtPaździernik.Size = New System.Drawing.Size(74, 20)
        Me.txtPaździernik.TabIndex = 21
        Me.txtPaździernik.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtListopad
        '
        Me.txtListopad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtListopad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtListopad.Location = New System.Drawing.Point(169, 285)
        Me.txtListopad.MaxLength = 10
        Me.txtListopad.Name = "txtListopad"
        Me.txtListopad.Size = New System.Drawing.Size(74, 20)
        Me.txtListopad.TabIndex = 22
        Me.txtListopad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStyczeń
        '
        Me.txtStyczeń.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStyczeń.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStyczeń.Location = New System.Drawing.Point(169, 55)
        Me.txtStyczeń.MaxLength = 10
        Me.txtStyczeń.Name = "txtStyczeń"
        Me.txtStyczeń.Size = New System.Drawing.Size(74, 20)
        Me.txtStyczeń.TabIndex = 0
        Me.txtStyczeń.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStyczeń.WordWrap = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(83, 289)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 13)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "listopad"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(83, 266)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 13)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "październik"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(83, 243)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 13)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "wrzesień"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(83, 220)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "sierpień"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(83, 197)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(65, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "lipiec"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(83, 174)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "czerwiec"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(83, 151)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "maj"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(83, 128)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "kwiecień"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(83, 105)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "marzec"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(83, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "luty"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(83, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "styczeń"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimitRoczny
        '
        Me.lblLimitRoczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLimitRoczny.Location = New System.Drawing.Point(118, 21)
        Me.lblLimitRoczny.Name = "lblLimitRoczny"
        Me.lblLimitRoczny.Size = New System.Drawing.Size(94, 15)
        Me.lblLimitRoczny.TabIndex = 2
        Me.lblLimitRoczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rdbPracaWielu)
        Me.GroupBox10.Controls.Add(Me.rdbPracaJedna)
        Me.GroupBox10.Location = New System.Drawing.Point(17, 42)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(555, 43)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'rdbPracaWielu
        '
        Me.rdbPracaWielu.AutoSize = True
        Me.rdbPracaWielu.Location = New System.Drawing.Point(311, 15)
        Me.rdbPracaWielu.Name = "rdbPracaWielu"
        Me.rdbPracaWielu.Size = New System.Drawing.Size(222, 19)
        Me.rdbPracaWielu.TabIndex = 1
        Me.rdbPracaWielu.TabStop = True
        Me.rdbPracaWielu.Text = "Pracownik złożył oświadczenie"
        Me.rdbPracaWielu.UseVisualStyleBackColor = True
        '
        'rdbPracaJedna
        '
        Me.rdbPracaJedna.AutoSize = True
        Me.rdbPracaJedna.Location = New System.Drawing.Point(13, 15)
        Me.rdbPracaJedna.Name = "rdbPracaJedna"
        Me.rdbPracaJedna.Size = New System.Drawing.Size(186, 19)
        Me.rdbPracaJedna.TabIndex = 0
        Me.rdbPracaJedna.TabStop = True
        Me.rdbPracaJedna.Text = "Praca tylko u pracodawcy"
        Me.rdbPracaJedna.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.lblPracownikNowoZatrudnionyText)
        Me.GroupBox13.Controls.Add(Me.dtpDzieńZatrudnienia)
        Me.GroupBox13.Controls.Add(Me.lblDataZatrudnieniaText)
        Me.GroupBox13.Controls.Add(Me.chbMiesiącZatrudnienia)
        Me.GroupBox13.Controls.Add(Me.Label102)
        Me.GroupBox13.Controls.Add(Me.btnWynagrodzenieZaBM)
        Me.GroupBox13.Controls.Add(Me.GroupBox15)
        Me.GroupBox13.Controls.Add(Me.btnZwolnienia)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.tabSkładniki)
        Me.GroupBox13.Controls.Add(Me.GroupBox27)
        Me.GroupBox13.Location = New System.Drawing.Point(23, 48)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(597, 654)
        Me.GroupBox13.TabIndex = 87
        Me.GroupBox13.TabStop = False
        '
        'lblPracownikNowoZatrudnionyText
        '
        Me.lblPracownikNowoZatrudnionyText.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPracownikNowoZatrudnionyText.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPracownikNowoZatrudnionyText.Location = New System.Drawing.Point(411, 207)
        Me.lblPracownikNowoZatrudnionyText.Name = "lblPracownikNowoZatrudnionyText"
        Me.lblPracownikNowoZatrudnionyText.Size = New System.Drawing.Size(141, 13)
        Me.lblPracownikNowoZatrudnionyText.TabIndex = 117
        Me.lblPracownikNowoZatrudnionyText.Text = "Pracownik nowo zatrudniony"
        Me.lblPracownikNowoZatrudnionyText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPracownikNowoZatrudnionyText.Visible = False
        '
        'dtpDzieńZatrudnienia
        '
        Me.dtpDzieńZatrudnienia.Location = New System.Drawing.Point(380, 223)
        Me.dtpDzieńZatrudnienia.Name = "dtpDzieńZatrudnienia"
        Me.dtpDzieńZatrudnienia.Size = New System.Drawing.Size(200, 20)
        Me.dtpDzieńZatrudnienia.TabIndex = 116
        '
        'lblDataZatrudnieniaText
        '
        Me.lblDataZatrudnieniaText.AutoSize = True
        Me.lblDataZatrudnieniaText.Location = New System.Drawing.Point(284, 226)
        Me.lblDataZatrudnieniaText.Name = "lblDataZatrudnieniaText"
        Me.lblDataZatrudnieniaText.Size = New System.Drawing.Size(93, 13)
        Me.lblDataZatrudnieniaText.TabIndex = 115
        Me.lblDataZatrudnieniaText.Text = "Data zatrudnienia:"
        '
        'chbMiesiącZatrudnienia
        '
        Me.chbMiesiącZatrudnienia.Checked = True
        Me.chbMiesiącZatrudnienia.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbMiesiącZatrudnienia.Enabled = False
        Me.chbMiesiącZatrudnienia.Location = New System.Drawing.Point(28, 224)
        Me.chbMiesiącZatrudnienia.Name = "chbMiesiącZatrudnienia"
        Me.chbMiesiącZatrudnienia.Size = New System.Drawing.Size(254, 20)
        Me.chbMiesiącZatrudnienia.TabIndex = 114
        Me.chbMiesiącZatrudnienia.Text = "Pracownik zatrudniony przed"
        Me.chbMiesiącZatrudnienia.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.Location = New System.Drawing.Point(14, 518)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(254, 22)
        Me.Label102.TabIndex = 113
        Me.Label102.Text = "Podstawa świadczeń chorobowych:"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnWynagrodzenieZaBM
        '
        Me.btnWynagrodzenieZaBM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWynagrodzenieZaBM.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnWynagrodzenieZaBM.Location = New System.Drawing.Point(312, 46)
        Me.btnWynagrodzenieZaBM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWynagrodzenieZaBM.Name = "btnWynagrodzenieZaBM"
        Me.btnWynagrodzenieZaBM.Size = New System.Drawing.Size(265, 31)
        Me.btnWynagrodzenieZaBM.TabIndex = 105
        Me.btnWynagrodzenieZaBM.Text = "Wprowadź dane wynagrodzeń za b. m."
        Me.btnWynagrodzenieZaBM.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox15.Controls.Add(Me.lblDniZasiłkuOpiekuńczego)
        Me.GroupBox15.Controls.Add(Me.Label82)
        Me.GroupBox15.Controls.Add(Me.lblDniZasiłkuChorobowego100)
        Me.GroupBox15.Controls.Add(Me.Label69)
        Me.GroupBox15.Controls.Add(Me.lblDniZasiłkuChorobowego80)
        Me.GroupBox15.Controls.Add(Me.lblDniZasiłkuChorobowego70)
        Me.GroupBox15.Controls.Add(Me.Label66)
        Me.GroupBox15.Controls.Add(Me.Label67)
        Me.GroupBox15.Controls.Add(Me.lblDniWynagrodzeniaChorobowego100)
        Me.GroupBox15.Controls.Add(Me.lblDniWynagrodzeniaChorobowego80)
        Me.GroupBox15.Controls.Add(Me.Label62)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Location = New System.Drawing.Point(0, 87)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(597, 117)
        Me.GroupBox15.TabIndex = 98
        Me.GroupBox15.TabStop = False
        '
        'lblDniZasiłkuOpiekuńczego
        '
        Me.lblDniZasiłkuOpiekuńczego.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDniZasiłkuOpiekuńczego.Location = New System.Drawing.Point(533, 95)
        Me.lblDniZasiłkuOpiekuńczego.Name = "lblDniZasiłkuOpiekuńczego"
        Me.lblDniZasiłkuOpiekuńczego.Size = New System.Drawing.Size(44, 18)
        Me.lblDniZasiłkuOpiekuńczego.TabIndex = 104
        Me.lblDniZasiłkuOpiekuńczego.Text = "0"
        Me.lblDniZasiłkuOpiekuńczego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(369, 95)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(160, 18)
        Me.Label82.TabIndex = 103
        Me.Label82.Text = "zasiłek opiekuńczy (80%):"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDniZasiłkuChorobowego100
        '
        Me.lblDniZasiłkuChorobowego100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDniZasiłkuChorobowego100.Location = New System.Drawing.Point(533, 75)
        Me.lblDniZasiłkuChorobowego100.Name = "lblDniZasiłkuChorobowego100"
        Me.lblDniZasiłkuChorobowego100.Size = New System.Drawing.Size(44, 18)
        Me.lblDniZasiłkuChorobowego100.TabIndex = 102
        Me.lblDniZasiłkuChorobowego100.Text = "0"
        Me.lblDniZasiłkuChorobowego100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.Location = New System.Drawing.Point(369, 75)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 18)
        Me.Label69.TabIndex = 101
        Me.Label69.Text = "zasiłek chorobowy (100%):"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDniZasiłkuChorobowego80
        '
        Me.lblDniZasiłkuChorobowego80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDniZasiłkuChorobowego80.Location = New System.Drawing.Point(533, 55)
        Me.lblDniZasiłkuChorobowego80.Name = "lblDniZasiłkuChorobowego80"
        Me.lblDniZasiłkuChorobowego80.Size = New System.Drawing.Size(44, 18)
        Me.lblDniZasiłkuChorobowego80.TabIndex = 100
        Me.lblDniZasiłkuChorobowego80.Text = "0"
        Me.lblDniZasiłkuChorobowego80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniZasiłkuChorobowego70
        '
        Me.lblDniZasiłkuChorobowego70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDniZasiłkuChorobowego70.Location = New System.Drawing.Point(533, 35)
        Me.lblDniZasiłkuChorobowego70.Name = "lblDniZasiłkuChorobowego70"
        Me.lblDniZasiłkuChorobowego70.Size = New System.Drawing.Size(44, 18)
        Me.lblDniZasiłkuChorobowego70.TabIndex = 99
        Me.lblDniZasiłkuChorobowego70.Text = "0"
        Me.lblDniZasiłkuChorobowego70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.Location = New System.Drawing.Point(369, 55)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(160, 18)
        Me.Label66.TabIndex = 98
        Me.Label66.Text = "zasiłek chorobowy (80%):"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.Location = New System.Drawing.Point(369, 35)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(160, 18)
        Me.Label67.TabIndex = 97
        Me.Label67.Text = "zasiłek chorobowy (70%):"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDniWynagrodzeniaChorobowego100
        '
        Me.lblDniWynagrodzeniaChorobowego100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDniWynagrodzeniaChorobowego100.Location = New System.Drawing.Point(231, 55)
        Me.lblDniWynagrodzeniaChorobowego100.Name = "lblDniWynagrodzeniaChorobowego100"
        Me.lblDniWynagrodzeniaChorobowego100.Size = New System.Drawing.Size(44, 18)
        Me.lblDniWynagrodzeniaChorobowego100.TabIndex = 94
        Me.lblDniWynagrodzeniaChorobowego100.Text = "0"
        Me.lblDniWynagrodzeniaChorobowego100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniWynagrodzeniaChorobowego80
        '
        Me.lblDniWynagrodzeniaChorobowego80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDniWynagrodzeniaChorobowego80.Location = New System.Drawing.Point(231, 35)
        Me.lblDniWynagrodzeniaChorobowego80.Name = "lblDniWynagrodzeniaChorobowego80"
        Me.lblDniWynagrodzeniaChorobowego80.Size = New System.Drawing.Size(44, 18)
        Me.lblDniWynagrodzeniaChorobowego80.TabIndex = 93
        Me.lblDniWynagrodzeniaChorobowego80.Text = "0"
        Me.lblDniWynagrodzeniaChorobowego80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(26, 55)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(214, 18)
        Me.Label62.TabIndex = 92
        Me.Label62.Text = "wynagrodzenie chorobowe (100%):"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(26, 35)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(214, 18)
        Me.Label61.TabIndex = 91
        Me.Label61.Text = "wynagrodzenie chorobowe (80%):"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnZwolnienia
        '
        Me.btnZwolnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZwolnienia.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZwolnienia.Location = New System.Drawing.Point(20, 46)
        Me.btnZwolnienia.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZwolnienia.Name = "btnZwolnienia"
        Me.btnZwolnienia.Size = New System.Drawing.Size(265, 31)
        Me.btnZwolnienia.TabIndex = 90
        Me.btnZwolnienia.Text = "Wprowadź dane zwolnień lekarskich"
        Me.btnZwolnienia.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox14.Controls.Add(Me.lblWykrzyknik1)
        Me.GroupBox14.Controls.Add(Me.btnZobaczWyliczenieOpiekuńczego)
        Me.GroupBox14.Controls.Add(Me.lblZasiłekOpiekuńczy)
        Me.GroupBox14.Controls.Add(Me.Label95)
        Me.GroupBox14.Controls.Add(Me.lblWykrzyknik)
        Me.GroupBox14.Controls.Add(Me.btnZmniejsz25)
        Me.GroupBox14.Controls.Add(Me.btnZobaczWyliczenieZasadniczego)
        Me.GroupBox14.Controls.Add(Me.btnZobaczWyliczenieZasiłku)
        Me.GroupBox14.Controls.Add(Me.btnZobaczWyliczenieWynagrodzenia)
        Me.GroupBox14.Controls.Add(Me.lblWynagrodzenieZasadnicze)
        Me.GroupBox14.Controls.Add(Me.lblZasiłekChorobowy)
        Me.GroupBox14.Controls.Add(Me.lblWynagrodzenieChorobowe)
        Me.GroupBox14.Controls.Add(Me.Label59)
        Me.GroupBox14.Controls.Add(Me.Label57)
        Me.GroupBox14.Controls.Add(Me.Label58)
        Me.GroupBox14.Location = New System.Drawing.Point(0, 543)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(597, 108)
        Me.GroupBox14.TabIndex = 97
        Me.GroupBox14.TabStop = False
        '
        'lblWykrzyknik1
        '
        Me.lblWykrzyknik1.BackColor = System.Drawing.Color.Bisque
        Me.lblWykrzyknik1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWykrzyknik1.ForeColor = System.Drawing.Color.Firebrick
        Me.lblWykrzyknik1.Location = New System.Drawing.Point(412, 62)
        Me.lblWykrzyknik1.Name = "lblWykrzyknik1"
        Me.lblWykrzyknik1.Size = New System.Drawing.Size(22, 13)
        Me.lblWykrzyknik1.TabIndex = 113
        Me.lblWykrzyknik1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnZobaczWyliczenieOpiekuńczego
        '
        Me.btnZobaczWyliczenieOpiekuńczego.Enabled = False
        Me.btnZobaczWyliczenieOpiekuńczego.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZobaczWyliczenieOpiekuńczego.Location = New System.Drawing.Point(438, 58)
        Me.btnZobaczWyliczenieOpiekuńczego.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZobaczWyliczenieOpiekuńczego.Name = "btnZobaczWyliczenieOpiekuńczego"
        Me.btnZobaczWyliczenieOpiekuńczego.Size = New System.Drawing.Size(142, 22)
        Me.btnZobaczWyliczenieOpiekuńczego.TabIndex = 112
        Me.btnZobaczWyliczenieOpiekuńczego.Text = "Zobacz wyliczenie"
        Me.btnZobaczWyliczenieOpiekuńczego.UseVisualStyleBackColor = True
        '
        'lblZasiłekOpiekuńczy
        '
        Me.lblZasiłekOpiekuńczy.BackColor = System.Drawing.Color.LightSalmon
        Me.lblZasiłekOpiekuńczy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZasiłekOpiekuńczy.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblZasiłekOpiekuńczy.Location = New System.Drawing.Point(312, 60)
        Me.lblZasiłekOpiekuńczy.Name = "lblZasiłekOpiekuńczy"
        Me.lblZasiłekOpiekuńczy.Size = New System.Drawing.Size(98, 18)
        Me.lblZasiłekOpiekuńczy.TabIndex = 111
        Me.lblZasiłekOpiekuńczy.Text = "0,00"
        Me.lblZasiłekOpiekuńczy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.LightSalmon
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label95.Location = New System.Drawing.Point(134, 60)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(135, 18)
        Me.Label95.TabIndex = 110
        Me.Label95.Text = "Zasiłek opiekuńczy:"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWykrzyknik
        '
        Me.lblWykrzyknik.BackColor = System.Drawing.Color.Bisque
        Me.lblWykrzyknik.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWykrzyknik.ForeColor = System.Drawing.Color.Firebrick
        Me.lblWykrzyknik.Location = New System.Drawing.Point(412, 38)
        Me.lblWykrzyknik.Name = "lblWykrzyknik"
        Me.lblWykrzyknik.Size = New System.Drawing.Size(22, 13)
        Me.lblWykrzyknik.TabIndex = 109
        Me.lblWykrzyknik.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnZmniejsz25
        '
        Me.btnZmniejsz25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZmniejsz25.Location = New System.Drawing.Point(15, 36)
        Me.btnZmniejsz25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZmniejsz25.Name = "btnZmniejsz25"
        Me.btnZmniejsz25.Size = New System.Drawing.Size(115, 42)
        Me.btnZmniejsz25.TabIndex = 108
        Me.btnZmniejsz25.Text = "Zmniejsz zasiłki" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(-25%)"
        Me.btnZmniejsz25.UseVisualStyleBackColor = True
        '
        'btnZobaczWyliczenieZasadniczego
        '
        Me.btnZobaczWyliczenieZasadniczego.Enabled = False
        Me.btnZobaczWyliczenieZasadniczego.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZobaczWyliczenieZasadniczego.Location = New System.Drawing.Point(438, 82)
        Me.btnZobaczWyliczenieZasadniczego.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZobaczWyliczenieZasadniczego.Name = "btnZobaczWyliczenieZasadniczego"
        Me.btnZobaczWyliczenieZasadniczego.Size = New System.Drawing.Size(142, 22)
        Me.btnZobaczWyliczenieZasadniczego.TabIndex = 107
        Me.btnZobaczWyliczenieZasadniczego.Text = "Zobacz wyliczenie"
        Me.btnZobaczWyliczenieZasadniczego.UseVisualStyleBackColor = True
        '
        'btnZobaczWyliczenieZasiłku
        '
        Me.btnZobaczWyliczenieZasiłku.Enabled = False
        Me.btnZobaczWyliczenieZasiłku.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZobaczWyliczenieZasiłku.Location = New System.Drawing.Point(438, 34)
        Me.btnZobaczWyliczenieZasiłku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZobaczWyliczenieZasiłku.Name = "btnZobaczWyliczenieZasiłku"
        Me.btnZobaczWyliczenieZasiłku.Size = New System.Drawing.Size(142, 22)
        Me.btnZobaczWyliczenieZasiłku.TabIndex = 105
        Me.btnZobaczWyliczenieZasiłku.Text = "Zobacz wyliczenie"
        Me.btnZobaczWyliczenieZasiłku.UseVisualStyleBackColor = True
        '
        'btnZobaczWyliczenieWynagrodzenia
        '
        Me.btnZobaczWyliczenieWynagrodzenia.Enabled = False
        Me.btnZobaczWyliczenieWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZobaczWyliczenieWynagrodzenia.Location = New System.Drawing.Point(438, 10)
        Me.btnZobaczWyliczenieWynagrodzenia.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZobaczWyliczenieWynagrodzenia.Name = "btnZobaczWyliczenieWynagrodzenia"
        Me.btnZobaczWyliczenieWynagrodzenia.Size = New System.Drawing.Size(142, 22)
        Me.btnZobaczWyliczenieWynagrodzenia.TabIndex = 104
        Me.btnZobaczWyliczenieWynagrodzenia.Text = "Zobacz wyliczenie"
        Me.btnZobaczWyliczenieWynagrodzenia.UseVisualStyleBackColor = True
        '
        'lblWynagrodzenieZasadnicze
        '
        Me.lblWynagrodzenieZasadnicze.BackColor = System.Drawing.Color.LightSalmon
        Me.lblWynagrodzenieZasadnicze.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieZasadnicze.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblWynagrodzenieZasadnicze.Location = New System.Drawing.Point(312, 84)
        Me.lblWynagrodzenieZasadnicze.Name = "lblWynagrodzenieZasadnicze"
        Me.lblWynagrodzenieZasadnicze.Size = New System.Drawing.Size(98, 18)
        Me.lblWynagrodzenieZasadnicze.TabIndex = 103
        Me.lblWynagrodzenieZasadnicze.Text = "0,00"
        Me.lblWynagrodzenieZasadnicze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZasiłekChorobowy
        '
        Me.lblZasiłekChorobowy.BackColor = System.Drawing.Color.LightSalmon
        Me.lblZasiłekChorobowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZasiłekChorobowy.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblZasiłekChorobowy.Location = New System.Drawing.Point(312, 36)
        Me.lblZasiłekChorobowy.Name = "lblZasiłekChorobowy"
        Me.lblZasiłekChorobowy.Size = New System.Drawing.Size(98, 18)
        Me.lblZasiłekChorobowy.TabIndex = 101
        Me.lblZasiłekChorobowy.Text = "0,00"
        Me.lblZasiłekChorobowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzenieChorobowe
        '
        Me.lblWynagrodzenieChorobowe.BackColor = System.Drawing.Color.LightSalmon
        Me.lblWynagrodzenieChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieChorobowe.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblWynagrodzenieChorobowe.Location = New System.Drawing.Point(312, 12)
        Me.lblWynagrodzenieChorobowe.Name = "lblWynagrodzenieChorobowe"
        Me.lblWynagrodzenieChorobowe.Size = New System.Drawing.Size(98, 18)
        Me.lblWynagrodzenieChorobowe.TabIndex = 100
        Me.lblWynagrodzenieChorobowe.Text = "0,00"
        Me.lblWynagrodzenieChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.LightSalmon
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label59.Location = New System.Drawing.Point(15, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(254, 18)
        Me.Label59.TabIndex = 96
        Me.Label59.Text = "Wynagrodzenie chorobowe:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.LightSalmon
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label57.Location = New System.Drawing.Point(15, 84)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(254, 18)
        Me.Label57.TabIndex = 93
        Me.Label57.Text = "Wynagrodzenie (po potrąceniach):"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.LightSalmon
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label58.Location = New System.Drawing.Point(135, 36)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(134, 18)
        Me.Label58.TabIndex = 92
        Me.Label58.Text = "Zasiłek chorobowy:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSkładniki
        '
        Me.tabSkładniki.Controls.Add(Me.tabMiesięczne)
        Me.tabSkładniki.Controls.Add(Me.tabKwartalne)
        Me.tabSkładniki.Controls.Add(Me.tabRoczne)
        Me.tabSkładniki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabSkładniki.Location = New System.Drawing.Point(0, 315)
        Me.tabSkładniki.Name = "tabSkładniki"
        Me.tabSkładniki.SelectedIndex = 0
        Me.tabSkładniki.Size = New System.Drawing.Size(597, 200)
        Me.tabSkładniki.TabIndex = 87
        '
        'tabMiesięczne
        '
        Me.tabMiesięczne.BackColor = System.Drawing.Color.Bisque
        Me.tabMiesięczne.Controls.Add(Me.Label64)
        Me.tabMiesięczne.Controls.Add(Me.lblOkresRozliczeniowyRok)
        Me.tabMiesięczne.Controls.Add(Me.lblOkresRozliczeniowyMiesiąc)
        Me.tabMiesięczne.Controls.Add(Me.Label63)
        Me.tabMiesięczne.Controls.Add(Me.btnSkładnikiMiesięczne)
        Me.tabMiesięczne.Controls.Add(Me.TextBox2)
        Me.tabMiesięczne.Controls.Add(Me.Label54)
        Me.tabMiesięczne.Controls.Add(Me.Label55)
        Me.tabMiesięczne.Controls.Add(Me.TextBox3)
        Me.tabMiesięczne.Controls.Add(Me.GroupBox17)
        Me.tabMiesięczne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabMiesięczne.Location = New System.Drawing.Point(4, 24)
        Me.tabMiesięczne.Name = "tabMiesięczne"
        Me.tabMiesięczne.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMiesięczne.Size = New System.Drawing.Size(589, 172)
        Me.tabMiesięczne.TabIndex = 0
        Me.tabMiesięczne.Text = "Składniki miesięczne"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(36, 34)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(116, 22)
        Me.Label64.TabIndex = 95
        Me.Label64.Text = "Rok rozliczeniowy:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOkresRozliczeniowyRok
        '
        Me.lblOkresRozliczeniowyRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkresRozliczeniowyRok.Location = New System.Drawing.Point(205, 34)
        Me.lblOkresRozliczeniowyRok.Name = "lblOkresRozliczeniowyRok"
        Me.lblOkresRozliczeniowyRok.Size = New System.Drawing.Size(41, 22)
        Me.lblOkresRozliczeniowyRok.TabIndex = 94
        Me.lblOkresRozliczeniowyRok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOkresRozliczeniowyMiesiąc
        '
        Me.lblOkresRozliczeniowyMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkresRozliczeniowyMiesiąc.Location = New System.Drawing.Point(158, 11)
        Me.lblOkresRozliczeniowyMiesiąc.Name = "lblOkresRozliczeniowyMiesiąc"
        Me.lblOkresRozliczeniowyMiesiąc.Size = New System.Drawing.Size(88, 22)
        Me.lblOkresRozliczeniowyMiesiąc.TabIndex = 93
        Me.lblOkresRozliczeniowyMiesiąc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(13, 11)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(139, 22)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "Miesiąc rozliczeniowy:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSkładnikiMiesięczne
        '
        Me.btnSkładnikiMiesięczne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSkładnikiMiesięczne.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnSkładnikiMiesięczne.Location = New System.Drawing.Point(308, 18)
        Me.btnSkładnikiMiesięczne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSkładnikiMiesięczne.Name = "btnSkładnikiMiesięczne"
        Me.btnSkładnikiMiesięczne.Size = New System.Drawing.Size(265, 31)
        Me.btnSkładnikiMiesięczne.TabIndex = 91
        Me.btnSkładnikiMiesięczne.Text = "Wprowadź dane składników miesięcznych"
        Me.btnSkładnikiMiesięczne.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox2.Location = New System.Drawing.Point(469, 507)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(97, 24)
        Me.TextBox2.TabIndex = 78
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label54.Location = New System.Drawing.Point(302, 514)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(165, 13)
        Me.Label54.TabIndex = 77
        Me.Label54.Text = "Wynagrodzenie zasadnicze:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label55.Location = New System.Drawing.Point(8, 514)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(164, 13)
        Me.Label55.TabIndex = 51
        Me.Label55.Text = "Wynagrodzenie chorobowe:"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox3.Location = New System.Drawing.Point(174, 507)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(97, 24)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox21)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Controls.Add(Me.Label77)
        Me.GroupBox17.Controls.Add(Me.GroupBox19)
        Me.GroupBox17.Controls.Add(Me.Label76)
        Me.GroupBox17.Controls.Add(Me.GroupBox20)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 59)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(577, 113)
        Me.GroupBox17.TabIndex = 111
        Me.GroupBox17.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Location = New System.Drawing.Point(0, 73)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(577, 10)
        Me.GroupBox21.TabIndex = 111
        Me.GroupBox21.TabStop = False
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.Location = New System.Drawing.Point(5, 85)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(254, 22)
        Me.Label70.TabIndex = 96
        Me.Label70.Text = "Podstawa świadczeń - składniki miesięczne:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.Location = New System.Drawing.Point(84, 46)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(175, 22)
        Me.Label77.TabIndex = 103
        Me.Label77.Text = "Ilość miesięcy do średniej:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.lblIlośćMiesięcyDoŚredniej)
        Me.GroupBox19.Controls.Add(Me.lblPodstawaWynagrodzenie)
        Me.GroupBox19.Controls.Add(Me.lblSumaWynagrodzenieStałychZmiennych)
        Me.GroupBox19.Location = New System.Drawing.Point(265, 1)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(156, 112)
        Me.GroupBox19.TabIndex = 111
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Wynagrodzenie"
        '
        'lblIlośćMiesięcyDoŚredniej
        '
        Me.lblIlośćMiesięcyDoŚredniej.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniej.Location = New System.Drawing.Point(50, 45)
        Me.lblIlośćMiesięcyDoŚredniej.Name = "lblIlośćMiesięcyDoŚredniej"
        Me.lblIlośćMiesięcyDoŚredniej.Size = New System.Drawing.Size(85, 22)
        Me.lblIlośćMiesięcyDoŚredniej.TabIndex = 110
        Me.lblIlośćMiesięcyDoŚredniej.Text = "0"
        Me.lblIlośćMiesięcyDoŚredniej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenie
        '
        Me.lblPodstawaWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWynagrodzenie.Location = New System.Drawing.Point(50, 84)
        Me.lblPodstawaWynagrodzenie.Name = "lblPodstawaWynagrodzenie"
        Me.lblPodstawaWynagrodzenie.Size = New System.Drawing.Size(85, 22)
        Me.lblPodstawaWynagrodzenie.TabIndex = 98
        Me.lblPodstawaWynagrodzenie.Text = "0,00"
        Me.lblPodstawaWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaWynagrodzenieStałychZmiennych
        '
        Me.lblSumaWynagrodzenieStałychZmiennych.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaWynagrodzenieStałychZmiennych.Location = New System.Drawing.Point(50, 20)
        Me.lblSumaWynagrodzenieStałychZmiennych.Name = "lblSumaWynagrodzenieStałychZmiennych"
        Me.lblSumaWynagrodzenieStałychZmiennych.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaWynagrodzenieStałychZmiennych.TabIndex = 99
        Me.lblSumaWynagrodzenieStałychZmiennych.Text = "0,00"
        Me.lblSumaWynagrodzenieStałychZmiennych.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.Location = New System.Drawing.Point(10, 21)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(249, 22)
        Me.Label76.TabIndex = 102
        Me.Label76.Text = "Suma składników stałych i zmiennych:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
