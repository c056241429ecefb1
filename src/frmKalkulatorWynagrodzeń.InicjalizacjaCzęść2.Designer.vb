Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez projektanta formularzy systemu Windows
    'Możesz to zmodyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblRentowe)
        Me.GroupBox5.Controls.Add(Me.lblEmerytalne)
        Me.GroupBox5.Controls.Add(Me.lblOgraniczoneEmerytRent)
        Me.GroupBox5.Controls.Add(Me.chbEmerytalneRentowe)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(510, 88)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'lblPodstawaEmerytalnoRentowa
        '
        Me.lblPodstawaEmerytalnoRentowa.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaEmerytalnoRentowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaEmerytalnoRentowa.Location = New System.Drawing.Point(346, 26)
        Me.lblPodstawaEmerytalnoRentowa.Name = "lblPodstawaEmerytalnoRentowa"
        Me.lblPodstawaEmerytalnoRentowa.Size = New System.Drawing.Size(80, 13)
        Me.lblPodstawaEmerytalnoRentowa.TabIndex = 86
        Me.lblPodstawaEmerytalnoRentowa.Text = "0,00"
        Me.lblPodstawaEmerytalnoRentowa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(154, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(163, 29)
        Me.Label72.TabIndex = 85
        Me.Label72.Text = "Podstawa ubezpieczeń" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "emerytalno - rentowych"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbOgraniczenie
        '
        Me.chbOgraniczenie.AutoSize = True
        Me.chbOgraniczenie.Location = New System.Drawing.Point(12, 66)
        Me.chbOgraniczenie.Name = "chbOgraniczenie"
        Me.chbOgraniczenie.Size = New System.Drawing.Size(120, 17)
        Me.chbOgraniczenie.TabIndex = 84
        Me.chbOgraniczenie.Text = "Wylicz ograniczenie"
        Me.chbOgraniczenie.UseVisualStyleBackColor = True
        '
        'lblOgraniczoneZdrRent1
        '
        Me.lblOgraniczoneZdrRent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczoneZdrRent1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczoneZdrRent1.Location = New System.Drawing.Point(427, 47)
        Me.lblOgraniczoneZdrRent1.Name = "lblOgraniczoneZdrRent1"
        Me.lblOgraniczoneZdrRent1.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneZdrRent1.TabIndex = 83
        '
        'lblRentowe
        '
        Me.lblRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowe.Location = New System.Drawing.Point(346, 64)
        Me.lblRentowe.Name = "lblRentowe"
        Me.lblRentowe.Size = New System.Drawing.Size(80, 13)
        Me.lblRentowe.TabIndex = 6
        Me.lblRentowe.Text = "0,00"
        Me.lblRentowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalne
        '
        Me.lblEmerytalne.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalne.Location = New System.Drawing.Point(346, 45)
        Me.lblEmerytalne.Name = "lblEmerytalne"
        Me.lblEmerytalne.Size = New System.Drawing.Size(80, 13)
        Me.lblEmerytalne.TabIndex = 4
        Me.lblEmerytalne.Text = "0,00"
        Me.lblEmerytalne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczoneEmerytRent
        '
        Me.lblOgraniczoneEmerytRent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczoneEmerytRent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczoneEmerytRent.Location = New System.Drawing.Point(427, 64)
        Me.lblOgraniczoneEmerytRent.Name = "lblOgraniczoneEmerytRent"
        Me.lblOgraniczoneEmerytRent.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneEmerytRent.TabIndex = 10
        '
        'chbEmerytalneRentowe
        '
        Me.chbEmerytalneRentowe.AutoSize = True
        Me.chbEmerytalneRentowe.Checked = True
        Me.chbEmerytalneRentowe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbEmerytalneRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbEmerytalneRentowe.Location = New System.Drawing.Point(12, 14)
        Me.chbEmerytalneRentowe.Name = "chbEmerytalneRentowe"
        Me.chbEmerytalneRentowe.Size = New System.Drawing.Size(47, 17)
        Me.chbEmerytalneRentowe.TabIndex = 9
        Me.chbEmerytalneRentowe.Text = "TAK"
        Me.chbEmerytalneRentowe.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(157, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Ubezpieczenie rentowe 1,5%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(157, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabPracodawca
        '
        Me.tabPracodawca.BackColor = System.Drawing.Color.Bisque
        Me.tabPracodawca.Controls.Add(Me.GroupBox9)
        Me.tabPracodawca.Controls.Add(Me.GroupBox8)
        Me.tabPracodawca.Controls.Add(Me.GroupBox4)
        Me.tabPracodawca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPracodawca.Location = New System.Drawing.Point(4, 24)
        Me.tabPracodawca.Name = "tabPracodawca"
        Me.tabPracodawca.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPracodawca.Size = New System.Drawing.Size(589, 570)
        Me.tabPracodawca.TabIndex = 1
        Me.tabPracodawca.Text = "Pracodawca"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblZUSRazem)
        Me.GroupBox9.Controls.Add(Me.lblFunduszeRazem)
        Me.GroupBox9.Controls.Add(Me.lblZdrowotneRazem)
        Me.GroupBox9.Controls.Add(Me.lblSpoleczneRazem)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(17, 408)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(261, 144)
        Me.GroupBox9.TabIndex = 83
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Składki ZUS razem"
        '
        'lblZUSRazem
        '
        Me.lblZUSRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZUSRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblZUSRazem.Location = New System.Drawing.Point(169, 103)
        Me.lblZUSRazem.Name = "lblZUSRazem"
        Me.lblZUSRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblZUSRazem.TabIndex = 90
        Me.lblZUSRazem.Text = "0,00"
        Me.lblZUSRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszeRazem
        '
        Me.lblFunduszeRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszeRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszeRazem.Location = New System.Drawing.Point(169, 81)
        Me.lblFunduszeRazem.Name = "lblFunduszeRazem"
        Me.lblFunduszeRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblFunduszeRazem.TabIndex = 89
        Me.lblFunduszeRazem.Text = "0,00"
        Me.lblFunduszeRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotneRazem
        '
        Me.lblZdrowotneRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblZdrowotneRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneRazem.Location = New System.Drawing.Point(169, 58)
        Me.lblZdrowotneRazem.Name = "lblZdrowotneRazem"
        Me.lblZdrowotneRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblZdrowotneRazem.TabIndex = 88
        Me.lblZdrowotneRazem.Text = "0,00"
        Me.lblZdrowotneRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSpoleczneRazem
        '
        Me.lblSpoleczneRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSpoleczneRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSpoleczneRazem.Location = New System.Drawing.Point(169, 35)
        Me.lblSpoleczneRazem.Name = "lblSpoleczneRazem"
        Me.lblSpoleczneRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblSpoleczneRazem.TabIndex = 87
        Me.lblSpoleczneRazem.Text = "0,00"
        Me.lblSpoleczneRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(24, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(140, 13)
        Me.Label30.TabIndex = 86
        Me.Label30.Text = "Suma składek ZUS"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(24, 81)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 13)
        Me.Label29.TabIndex = 84
        Me.Label29.Text = "Fundusze"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(24, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(140, 13)
        Me.Label28.TabIndex = 84
        Me.Label28.Text = "Ubezpieczenia zdrowotne"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 35)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "Ubezpieczenia społeczne"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzenieChoroboweKoszty)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.lblKosztyRazem)
        Me.GroupBox8.Controls.Add(Me.lblNarzutRazem)
        Me.GroupBox8.Controls.Add(Me.lblBruttoKoszty)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(310, 408)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(261, 144)
        Me.GroupBox8.TabIndex = 82
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Koszty pracodawcy razem"
        '
        'lblWynagrodzenieChoroboweKoszty
        '
        Me.lblWynagrodzenieChoroboweKoszty.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWynagrodzenieChoroboweKoszty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieChoroboweKoszty.Location = New System.Drawing.Point(164, 58)
        Me.lblWynagrodzenieChoroboweKoszty.Name = "lblWynagrodzenieChoroboweKoszty"
        Me.lblWynagrodzenieChoroboweKoszty.Size = New System.Drawing.Size(77, 13)
        Me.lblWynagrodzenieChoroboweKoszty.TabIndex = 100
        Me.lblWynagrodzenieChoroboweKoszty.Text = "0,00"
        Me.lblWynagrodzenieChoroboweKoszty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(18, 58)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(140, 13)
        Me.Label89.TabIndex = 99
        Me.Label89.Text = "Wynagrodzenie chorobowe"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosztyRazem
        '
        Me.lblKosztyRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKosztyRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKosztyRazem.Location = New System.Drawing.Point(164, 104)
        Me.lblKosztyRazem.Name = "lblKosztyRazem"
        Me.lblKosztyRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblKosztyRazem.TabIndex = 96
        Me.lblKosztyRazem.Text = "0,00"
        Me.lblKosztyRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNarzutRazem
        '
        Me.lblNarzutRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblNarzutRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNarzutRazem.Location = New System.Drawing.Point(164, 81)
        Me.lblNarzutRazem.Name = "lblNarzutRazem"
        Me.lblNarzutRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblNarzutRazem.TabIndex = 95
        Me.lblNarzutRazem.Text = "0,00"
        Me.lblNarzutRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBruttoKoszty
        '
        Me.lblBruttoKoszty.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBruttoKoszty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBruttoKoszty.Location = New System.Drawing.Point(164, 35)
        Me.lblBruttoKoszty.Name = "lblBruttoKoszty"
        Me.lblBruttoKoszty.Size = New System.Drawing.Size(77, 13)
        Me.lblBruttoKoszty.TabIndex = 94
        Me.lblBruttoKoszty.Text = "0,00"
        Me.lblBruttoKoszty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(18, 104)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(140, 13)
        Me.Label38.TabIndex = 93
        Me.Label38.Text = "Suma kosztów pracodawcy"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(18, 81)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(140, 13)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "Narzut ZUS"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(18, 35)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(140, 13)
        Me.Label40.TabIndex = 92
        Me.Label40.Text = "Wynagrodzenie zasadnicze"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Controls.Add(Me.GroupBox7)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(17, 41)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(554, 361)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Narzut kosztów ZUS pracodawcy"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblPodstawaERPracodawcy)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaWypadkowego)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.nmrStopa)
        Me.GroupBox6.Controls.Add(Me.lblWypadkoweTekst)
        Me.GroupBox6.Controls.Add(Me.lblOgraniczone2)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.lblOgraniczone3)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.lblSumaSpołecznychPracod)
        Me.GroupBox6.Controls.Add(Me.lblWypadkowe)
        Me.GroupBox6.Controls.Add(Me.lblRentowePracod)
        Me.GroupBox6.Controls.Add(Me.lblEmerytalnePracod)
        Me.GroupBox6.Location = New System.Drawing.Point(52, 21)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(483, 190)
        Me.GroupBox6.TabIndex = 84
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ubezpieczenia społeczne"
        '
        'lblPodstawaERPracodawcy
        '
        Me.lblPodstawaERPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaERPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaERPracodawcy.Location = New System.Drawing.Point(238, 23)
        Me.lblPodstawaERPracodawcy.Name = "lblPodstawaERPracodawcy"
        Me.lblPodstawaERPracodawcy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaERPracodawcy.TabIndex = 88
        Me.lblPodstawaERPracodawcy.Text = "0,00"
        Me.lblPodstawaERPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(40, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(180, 13)
        Me.Label92.TabIndex = 87
        Me.Label92.Text = "Podstawa ub. emerytalno-rentowych"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWypadkowego
        '
        Me.lblPodstawaWypadkowego.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaWypadkowego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWypadkowego.Location = New System.Drawing.Point(238, 101)
        Me.lblPodstawaWypadkowego.Name = "lblPodstawaWypadkowego"
        Me.lblPodstawaWypadkowego.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaWypadkowego.TabIndex = 86
        Me.lblPodstawaWypadkowego.Text = "0,00"
        Me.lblPodstawaWypadkowego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 101)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(214, 13)
        Me.Label81.TabIndex = 85
        Me.Label81.Text = "Podstawa ubezpieczenia wypadkowego"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(57, 165)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Suma ubezpieczeń społecznych"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrStopa
        '
        Me.nmrStopa.BackColor = System.Drawing.SystemColors.Info
        Me.nmrStopa.DecimalPlaces = 2
        Me.nmrStopa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrStopa.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrStopa.Location = New System.Drawing.Point(347, 122)
        Me.nmrStopa.Maximum = New Decimal(New Integer() {72, 0, 0, 65536})
        Me.nmrStopa.Minimum = New Decimal(New Integer() {4, 0, 0, 65536})
        Me.nmrStopa.Name = "nmrStopa"
        Me.nmrStopa.Size = New System.Drawing.Size(49, 20)
        Me.nmrStopa.TabIndex = 84
        Me.nmrStopa.Value = New Decimal(New Integer() {18, 0, 0, 65536})
        '
        'lblWypadkoweTekst
        '
        Me.lblWypadkoweTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkoweTekst.Location = New System.Drawing.Point(30, 126)
        Me.lblWypadkoweTekst.Name = "lblWypadkoweTekst"
        Me.lblWypadkoweTekst.Size = New System.Drawing.Size(190, 13)
        Me.lblWypadkoweTekst.TabIndex = 82
        Me.lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe 1,80%"
        Me.lblWypadkoweTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczone2
        '
        Me.lblOgraniczone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone2.Location = New System.Drawing.Point(344, 46)
        Me.lblOgraniczone2.Name = "lblOgraniczone2"
        Me.lblOgraniczone2.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone2.TabIndex = 82
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(57, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(163, 13)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Ubezpieczenie rentowe 6,5%"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczone3
        '
        Me.lblOgraniczone3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone3.Location = New System.Drawing.Point(344, 69)
        Me.lblOgraniczone3.Name = "lblOgraniczone3"
        Me.lblOgraniczone3.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone3.TabIndex = 82
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(57, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 13)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSpołecznychPracod
        '
        Me.lblSumaSpołecznychPracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpołecznychPracod.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpołecznychPracod.Location = New System.Drawing.Point(238, 165)
        Me.lblSumaSpołecznychPracod.Name = "lblSumaSpołecznychPracod"
        Me.lblSumaSpołecznychPracod.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaSpołecznychPracod.TabIndex = 82
        Me.lblSumaSpołecznychPracod.Text = "0,00"
        Me.lblSumaSpołecznychPracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkowe
        '
        Me.lblWypadkowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWypadkowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkowe.Location = New System.Drawing.Point(238, 126)
        Me.lblWypadkowe.Name = "lblWypadkowe"
        Me.lblWypadkowe.Size = New System.Drawing.Size(97, 13)
        Me.lblWypadkowe.TabIndex = 82
        Me.lblWypadkowe.Text = "0,00"
        Me.lblWypadkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowePracod
        '
        Me.lblRentowePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRentowePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowePracod.Location = New System.Drawing.Point(238, 69)
        Me.lblRentowePracod.Name = "lblRentowePracod"
        Me.lblRentowePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblRentowePracod.TabIndex = 82
        Me.lblRentowePracod.Text = "0,00"
        Me.lblRentowePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalnePracod
        '
        Me.lblEmerytalnePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalnePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalnePracod.Location = New System.Drawing.Point(238, 47)
        Me.lblEmerytalnePracod.Name = "lblEmerytalnePracod"
        Me.lblEmerytalnePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblEmerytalnePracod.TabIndex = 82
        Me.lblEmerytalnePracod.Text = "0,00"
        Me.lblEmerytalnePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblPodstawaFunduszy)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.btnSprawdź)
        Me.GroupBox7.Controls.Add(Me.chbFundGwarŚwiadPrac)
        Me.GroupBox7.Controls.Add(Me.chbFunduszPracy)
        Me.GroupBox7.Controls.Add(Me.lblSumaFunduszy)
        Me.GroupBox7.Controls.Add(Me.lblFGŚP)
        Me.GroupBox7.Controls.Add(Me.lblFunduszPracy)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Location = New System.Drawing.Point(52, 224)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(483, 122)
        Me.GroupBox7.TabIndex = 85
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Fundusze"
        '
        'lblPodstawaFunduszy
        '
        Me.lblPodstawaFunduszy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaFunduszy.Location = New System.Drawing.Point(238, 17)
        Me.lblPodstawaFunduszy.Name = "lblPodstawaFunduszy"
        Me.lblPodstawaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaFunduszy.TabIndex = 88
        Me.lblPodstawaFunduszy.Text = "0,00"
        Me.lblPodstawaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(57, 17)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(163, 13)
        Me.Label44.TabIndex = 87
        Me.Label44.Text = "Podstawa Funduszy"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSprawdź
        '
        Me.btnSprawdź.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSprawdź.Location = New System.Drawing.Point(400, 49)
        Me.btnSprawdź.Name = "btnSprawdź"
        Me.btnSprawdź.Size = New System.Drawing.Size(72, 23)
        Me.btnSprawdź.TabIndex = 86
        Me.btnSprawdź.Text = "Sprawdź"
        Me.btnSprawdź.UseVisualStyleBackColor = True
        '
        'chbFundGwarŚwiadPrac
        '
        Me.chbFundGwarŚwiadPrac.AutoSize = True
        Me.chbFundGwarŚwiadPrac.Checked = True
        Me.chbFundGwarŚwiadPrac.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFundGwarŚwiadPrac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFundGwarŚwiadPrac.Location = New System.Drawing.Point(349, 66)
        Me.chbFundGwarŚwiadPrac.Name = "chbFundGwarŚwiadPrac"
        Me.chbFundGwarŚwiadPrac.Size = New System.Drawing.Size(47, 17)
        Me.chbFundGwarŚwiadPrac.TabIndex = 85
        Me.chbFundGwarŚwiadPrac.Text = "TAK"
        Me.chbFundGwarŚwiadPrac.UseVisualStyleBackColor = True
        '
        'chbFunduszPracy
        '
        Me.chbFunduszPracy.AutoSize = True
        Me.chbFunduszPracy.Checked = True
        Me.chbFunduszPracy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFunduszPracy.Location = New System.Drawing.Point(349, 42)
        Me.chbFunduszPracy.Name = "chbFunduszPracy"
        Me.chbFunduszPracy.Size = New System.Drawing.Size(47, 17)
        Me.chbFunduszPracy.TabIndex = 84
        Me.chbFunduszPracy.Text = "TAK"
        Me.chbFunduszPracy.UseVisualStyleBackColor = True
        '
        'lblSumaFunduszy
        '
        Me.lblSumaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaFunduszy.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaFunduszy.Location = New System.Drawing.Point(238, 98)
        Me.lblSumaFunduszy.Name = "lblSumaFunduszy"
        Me.lblSumaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaFunduszy.TabIndex = 82
        Me.lblSumaFunduszy.Text = "0,00"
        Me.lblSumaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFGŚP
        '
        Me.lblFGŚP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFGŚP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFGŚP.Location = New System.Drawing.Point(238, 67)
        Me.lblFGŚP.Name = "lblFGŚP"
        Me.lblFGŚP.Size = New System.Drawing.Size(97, 13)
        Me.lblFGŚP.TabIndex = 82
        Me.lblFGŚP.Text = "0,00"
        Me.lblFGŚP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszPracy
        '
        Me.lblFunduszPracy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszPracy.Location = New System.Drawing.Point(238, 43)
        Me.lblFunduszPracy.Name = "lblFunduszPracy"
        Me.lblFunduszPracy.Size = New System.Drawing.Size(97, 13)
        Me.lblFunduszPracy.TabIndex = 82
        Me.lblFunduszPracy.Text = "0,00"
        Me.lblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(57, 98)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(163, 13)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "Suma funduszy"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(57, 43)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 13)
        Me.Label24.TabIndex = 82
        Me.Label24.Text = "Fundusz Pracy 2,45%"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(27, 67)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(193, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Fundusz Gw. Św. Pracowniczych 0,1%"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabOgraniczenie
        '
        Me.tabOgraniczenie.BackColor = System.Drawing.Color.Bisque
        Me.tabOgraniczenie.Controls.Add(Me.Label51)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox11)
        Me.tabOgraniczenie.Controls.Add(Me.grpOświadczenie)
        Me.tabOgraniczenie.Controls.Add(Me.grpMiesiące)
        Me.tabOgraniczenie.Controls.Add(Me.lblLimitRoczny)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox10)
        Me.tabOgraniczenie.Location = New System.Drawing.Point(4, 24)
        Me.tabOgraniczenie.Name = "tabOgraniczenie"
        Me.tabOgraniczenie.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOgraniczenie.Size = New System.Drawing.Size(589, 570)
        Me.tabOgraniczenie.TabIndex = 2
        Me.tabOgraniczenie.Text = "Ograniczenie"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(27, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 15)
        Me.Label51.TabIndex = 26
        Me.Label51.Text = "Limit roczny:"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox11.Controls.Add(Me.lblPrzekroczenieRóżnica)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.lblOgraniczenieMiesięczneTekst)
        Me.GroupBox11.Controls.Add(Me.lblLimit)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(17, 460)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(555, 83)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Wyliczenie ograniczenia poboru składek emerytalno - rentowych"
        '
        'lblPrzekroczenieRóżnica
        '
        Me.lblPrzekroczenieRóżnica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrzekroczenieRóżnica.Location = New System.Drawing.Point(456, 32)
        Me.lblPrzekroczenieRóżnica.Name = "lblPrzekroczenieRóżnica"
        Me.lblPrzekroczenieRóżnica.Size = New System.Drawing.Size(75, 15)
        Me.lblPrzekroczenieRóżnica.TabIndex = 5
        Me.lblPrzekroczenieRóżnica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(291, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(164, 15)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "Limit przekroczony o kwotę:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczenieMiesięczneTekst
        '
        Me.lblOgraniczenieMiesięczneTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczenieMiesięczneTekst.Location = New System.Drawing.Point(6, 56)
        Me.lblOgraniczenieMiesięczneTekst.Name = "lblOgraniczenieMiesięczneTekst"
        Me.lblOgraniczenieMiesięczneTekst.Size = New System.Drawing.Size(449, 15)
        Me.lblOgraniczenieMiesięczneTekst.TabIndex = 3
        Me.lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
        Me.lblOgraniczenieMiesięczneTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimit
        '
        Me.lblLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLimit.Location = New System.Drawing.Point(456, 56)
        Me.lblLimit.Name = "lblLimit"
        Me.lblLimit.Size = New System.Drawing.Size(75, 15)
        Me.lblLimit.TabIndex = 0
        Me.lblLimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpOświadczenie
        '
        Me.grpOświadczenie.Controls.Add(Me.Label50)
        Me.grpOświadczenie.Controls.Add(Me.Label47)
        Me.grpOświadczenie.Controls.Add(Me.txtPrzychódDrugiegoPracodawcy)
        Me.grpOświadczenie.Controls.Add(Me.txtSumaWszystkichPracodawców)
        Me.grpOświadczenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpOświadczenie.Location = New System.Drawing.Point(306, 96)
        Me.grpOświadczenie.Name = "grpOświadczenie"
        Me.grpOświadczenie.Size = New System.Drawing.Size(266, 345)
        Me.grpOświadczenie.TabIndex = 2
        Me.grpOświadczenie.TabStop = False
        Me.grpOświadczenie.Text = "Podaj wartości z oświadczenia"
        Me.grpOświadczenie.Visible = False
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(19, 124)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(145, 76)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Kwota oskładkowanego przychodu u drugiego pracodawcy uzyskanego w bieżącym miesią" &
    "cu wynosi:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(19, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(145, 76)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Suma oskładkowanych przychodów u wszystkich pracodawców ogółem od początku roku d" &
    "o zeszłego miesiąca wyniosła:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrzychódDrugiegoPracodawcy
        '
        Me.txtPrzychódDrugiegoPracodawcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrzychódDrugiegoPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzychódDrugiegoPracodawcy.Location = New System.Drawing.Point(170, 167)
        Me.txtPrzychódDrugiegoPracodawcy.MaxLength = 10
        Me.txtPrzychódDrugiegoPracodawcy.Name = "txtPrzychódDrugiegoPracodawcy"
        Me.txtPrzychódDrugiegoPracodawcy.Size = New System.Drawing.Size(74, 20)
        Me.txtPrzychódDrugiegoPracodawcy.TabIndex = 14
        Me.txtPrzychódDrugiegoPracodawcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrzychódDrugiegoPracodawcy.WordWrap = False
        '
        'txtSumaWszystkichPracodawców
        '
        Me.txtSumaWszystkichPracodawców.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaWszystkichPracodawców.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSumaWszystkichPracodawców.Location = New System.Drawing.Point(170, 83)
        Me.txtSumaWszystkichPracodawców.MaxLength = 10
        Me.txtSumaWszystkichPracodawców.Name = "txtSumaWszystkichPracodawców"
        Me.txtSumaWszystkichPracodawców.Size = New System.Drawing.Size(74, 20)
        Me.txtSumaWszystkichPracodawców.TabIndex = 13
        Me.txtSumaWszystkichPracodawców.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumaWszystkichPracodawców.WordWrap = False
        '
        'grpMiesiące
        '
        Me.grpMiesiące.Controls.Add(Me.Label48)
        Me.grpMiesiące.Controls.Add(Me.lblSumaRoku)
        Me.grpMiesiące.Controls.Add(Me.Label46)
        Me.grpMiesiące.Controls.Add(Me.txtLuty)
        Me.grpMiesiące.Controls.Add(Me.txtMarzec)
        Me.grpMiesiące.Controls.Add(Me.txtKwiecień)
        Me.grpMiesiące.Controls.Add(Me.txtMaj)
        Me.grpMiesiące.Controls.Add(Me.txtCzerwiec)
        Me.grpMiesiące.Controls.Add(Me.txtLipiec)
        Me.grpMiesiące.Controls.Add(Me.txtSierpień)
        Me.grpMiesiące.Controls.Add(Me.txtWrzesień)
        Me.grpMiesiące.Controls.Add(Me.txtPaździernik)
        Me.grpMiesiące.Controls.Add(Me.txtListopad)
        Me.grpMiesiące.Controls.Add(Me.txtStyczeń)
        Me.grpMiesiące.Controls.Add(Me.Label43)
        Me.grpMiesiące.Controls.Add(Me.Label42)
        Me.grpMiesiące.Controls.Add(Me.Label41)
        Me.grpMiesiące.Controls.Add(Me.Label37)
        Me.grpMiesiące.Controls.Add(Me.Label36)
        Me.grpMiesiące.Controls.Add(Me.Label35)
        Me.grpMiesiące.Controls.Add(Me.Label34)
        Me.grpMiesiące.Controls.Add(Me.Label33)
        Me.grpMiesiące.Controls.Add(Me.Label32)
        Me.grpMiesiące.Controls.Add(Me.Label31)
        Me.grpMiesiące.Controls.Add(Me.Label22)
        Me.grpMiesiące.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpMiesiące.Location = New System.Drawing.Point(17, 96)
        Me.grpMiesiące.Name = "grpMiesiące"
        Me.grpMiesiące.Size = New System.Drawing.Size(266, 345)
        Me.grpMiesiące.TabIndex = 1
        Me.grpMiesiące.TabStop = False
        Me.grpMiesiące.Text = "Wynagrodzenia z poprzednich m-cy"
        Me.grpMiesiące.Visible = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label48.Location = New System.Drawing.Point(22, 21)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(211, 31)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "Wprowadź kwoty od stycznia do miesiąca poprzedniego"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSumaRoku
        '
        Me.lblSumaRoku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaRoku.Location = New System.Drawing.Point(158, 318)
        Me.lblSumaRoku.Name = "lblSumaRoku"
        Me.lblSumaRoku.Size = New System.Drawing.Size(85, 16)
        Me.lblSumaRoku.TabIndex = 27
        Me.lblSumaRoku.Text = "0,00"
        Me.lblSumaRoku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(62, 320)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 13)
        Me.Label46.TabIndex = 26
        Me.Label46.Text = "Razem"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLuty
        '
        Me.txtLuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLuty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLuty.Location = New System.Drawing.Point(169, 78)
        Me.txtLuty.MaxLength = 10
        Me.txtLuty.Name = "txtLuty"
        Me.txtLuty.Size = New System.Drawing.Size(74, 20)
        Me.txtLuty.TabIndex = 13
        Me.txtLuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarzec
        '
        Me.txtMarzec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarzec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMarzec.Location = New System.Drawing.Point(169, 101)
        Me.txtMarzec.MaxLength = 10
        Me.txtMarzec.Name = "txtMarzec"
        Me.txtMarzec.Size = New System.Drawing.Size(74, 20)
        Me.txtMarzec.TabIndex = 14
        Me.txtMarzec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKwiecień
        '
        Me.txtKwiecień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKwiecień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
