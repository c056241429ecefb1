Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'Uwaga: następująca procedura jest wymagana przez Projektanta formularzy systemWindows
    'Możesz to zmodyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        'GroupBox6
        '
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox6.Location = New System.Drawing.Point(1159, 34)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(217, 569)
        Me.GroupBox6.TabIndex = 114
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
        Me.Label111.Text = "Podstawa świadczeń chorobowych" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wynagrodzenia                " & _
    "    zasiłku"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPodstawaSumaStałeZasiłekMiesiąc
        '
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.Location = New System.Drawing.Point(119, 538)
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.Name = "lblPodstawaSumaStałeZasiłekMiesiąc"
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.TabIndex = 26
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.Text = "0,00"
        Me.lblPodstawaSumaStałeZasiłekMiesiąc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSumaStałeWynagrodzenieMiesiąc
        '
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Location = New System.Drawing.Point(26, 538)
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Name = "lblPodstawaSumaStałeWynagrodzenieMiesiąc"
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.TabIndex = 25
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text = "0,00"
        Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox31.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc12)
        Me.GroupBox31.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc12)
        Me.GroupBox31.Location = New System.Drawing.Point(4, 496)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox31.TabIndex = 14
        Me.GroupBox31.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc12
        '
        Me.lblPodstawaStałeZasiłekMiesiąc12.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc12.Name = "lblPodstawaStałeZasiłekMiesiąc12"
        Me.lblPodstawaStałeZasiłekMiesiąc12.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc12.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc12.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc12
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12.Name = "lblPodstawaStałeWynagrodzenieMiesiąc12"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox29.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc11)
        Me.GroupBox29.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc11)
        Me.GroupBox29.Location = New System.Drawing.Point(4, 460)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox29.TabIndex = 13
        Me.GroupBox29.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc11
        '
        Me.lblPodstawaStałeZasiłekMiesiąc11.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc11.Name = "lblPodstawaStałeZasiłekMiesiąc11"
        Me.lblPodstawaStałeZasiłekMiesiąc11.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc11.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc11.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc11
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11.Name = "lblPodstawaStałeWynagrodzenieMiesiąc11"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox28.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc10)
        Me.GroupBox28.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc10)
        Me.GroupBox28.Location = New System.Drawing.Point(4, 424)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox28.TabIndex = 12
        Me.GroupBox28.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc10
        '
        Me.lblPodstawaStałeZasiłekMiesiąc10.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc10.Name = "lblPodstawaStałeZasiłekMiesiąc10"
        Me.lblPodstawaStałeZasiłekMiesiąc10.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc10.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc10.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc10
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10.Name = "lblPodstawaStałeWynagrodzenieMiesiąc10"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox27.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc9)
        Me.GroupBox27.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc9)
        Me.GroupBox27.Location = New System.Drawing.Point(4, 388)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox27.TabIndex = 11
        Me.GroupBox27.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc9
        '
        Me.lblPodstawaStałeZasiłekMiesiąc9.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc9.Name = "lblPodstawaStałeZasiłekMiesiąc9"
        Me.lblPodstawaStałeZasiłekMiesiąc9.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc9.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc9.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc9
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9.Name = "lblPodstawaStałeWynagrodzenieMiesiąc9"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox26.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc8)
        Me.GroupBox26.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc8)
        Me.GroupBox26.Location = New System.Drawing.Point(4, 352)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox26.TabIndex = 10
        Me.GroupBox26.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc8
        '
        Me.lblPodstawaStałeZasiłekMiesiąc8.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc8.Name = "lblPodstawaStałeZasiłekMiesiąc8"
        Me.lblPodstawaStałeZasiłekMiesiąc8.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc8.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc8.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc8
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8.Name = "lblPodstawaStałeWynagrodzenieMiesiąc8"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox25.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc7)
        Me.GroupBox25.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc7)
        Me.GroupBox25.Location = New System.Drawing.Point(4, 316)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox25.TabIndex = 9
        Me.GroupBox25.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc7
        '
        Me.lblPodstawaStałeZasiłekMiesiąc7.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc7.Name = "lblPodstawaStałeZasiłekMiesiąc7"
        Me.lblPodstawaStałeZasiłekMiesiąc7.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc7.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc7.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc7
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7.Name = "lblPodstawaStałeWynagrodzenieMiesiąc7"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox24.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc6)
        Me.GroupBox24.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc6)
        Me.GroupBox24.Location = New System.Drawing.Point(4, 280)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox24.TabIndex = 8
        Me.GroupBox24.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc6
        '
        Me.lblPodstawaStałeZasiłekMiesiąc6.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc6.Name = "lblPodstawaStałeZasiłekMiesiąc6"
        Me.lblPodstawaStałeZasiłekMiesiąc6.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc6.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc6.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc6
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6.Name = "lblPodstawaStałeWynagrodzenieMiesiąc6"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox23.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc5)
        Me.GroupBox23.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc5)
        Me.GroupBox23.Location = New System.Drawing.Point(4, 244)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox23.TabIndex = 7
        Me.GroupBox23.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc5
        '
        Me.lblPodstawaStałeZasiłekMiesiąc5.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc5.Name = "lblPodstawaStałeZasiłekMiesiąc5"
        Me.lblPodstawaStałeZasiłekMiesiąc5.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc5.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc5.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc5
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5.Name = "lblPodstawaStałeWynagrodzenieMiesiąc5"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox22.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc4)
        Me.GroupBox22.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc4)
        Me.GroupBox22.Location = New System.Drawing.Point(4, 208)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox22.TabIndex = 6
        Me.GroupBox22.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc4
        '
        Me.lblPodstawaStałeZasiłekMiesiąc4.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc4.Name = "lblPodstawaStałeZasiłekMiesiąc4"
        Me.lblPodstawaStałeZasiłekMiesiąc4.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc4.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc4.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc4
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4.Name = "lblPodstawaStałeWynagrodzenieMiesiąc4"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox21.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc3)
        Me.GroupBox21.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc3)
        Me.GroupBox21.Location = New System.Drawing.Point(4, 172)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox21.TabIndex = 5
        Me.GroupBox21.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc3
        '
        Me.lblPodstawaStałeZasiłekMiesiąc3.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc3.Name = "lblPodstawaStałeZasiłekMiesiąc3"
        Me.lblPodstawaStałeZasiłekMiesiąc3.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc3.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc3.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc3
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3.Name = "lblPodstawaStałeWynagrodzenieMiesiąc3"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox20.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc2)
        Me.GroupBox20.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc2)
        Me.GroupBox20.Location = New System.Drawing.Point(4, 136)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox20.TabIndex = 4
        Me.GroupBox20.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc2
        '
        Me.lblPodstawaStałeZasiłekMiesiąc2.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc2.Name = "lblPodstawaStałeZasiłekMiesiąc2"
        Me.lblPodstawaStałeZasiłekMiesiąc2.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc2.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc2.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc2
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2.Name = "lblPodstawaStałeWynagrodzenieMiesiąc2"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox19.Controls.Add(Me.lblPodstawaStałeZasiłekMiesiąc1)
        Me.GroupBox19.Controls.Add(Me.lblPodstawaStałeWynagrodzenieMiesiąc1)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        '
        'lblPodstawaStałeZasiłekMiesiąc1
        '
        Me.lblPodstawaStałeZasiłekMiesiąc1.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaStałeZasiłekMiesiąc1.Name = "lblPodstawaStałeZasiłekMiesiąc1"
        Me.lblPodstawaStałeZasiłekMiesiąc1.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeZasiłekMiesiąc1.TabIndex = 10
        Me.lblPodstawaStałeZasiłekMiesiąc1.Text = "0,00"
        Me.lblPodstawaStałeZasiłekMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaStałeWynagrodzenieMiesiąc1
        '
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1.Name = "lblPodstawaStałeWynagrodzenieMiesiąc1"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1.TabIndex = 9
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "0,00"
        Me.lblPodstawaStałeWynagrodzenieMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnWyzerujDane
        '
        Me.btnWyzerujDane.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWyzerujDane.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnWyzerujDane.Location = New System.Drawing.Point(1159, 613)
        Me.btnWyzerujDane.Name = "btnWyzerujDane"
        Me.btnWyzerujDane.Size = New System.Drawing.Size(217, 33)
        Me.btnWyzerujDane.TabIndex = 115
        Me.btnWyzerujDane.Text = "Wyzeruj dane stałe i zmienne"
        Me.btnWyzerujDane.UseVisualStyleBackColor = True
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(167, 613)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 116
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'frmSkładnikiMiesięczne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1386, 664)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.btnWyzerujDane)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.btnNowozatrudniony)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSkładnikiMiesięczne"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podstawa świadczeń chorobowych - składniki miesięczne"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.grbStałeMiesiąc12.ResumeLayout(False)
        Me.grbStałeMiesiąc12.PerformLayout()
        Me.grbStałeMiesiąc11.ResumeLayout(False)
        Me.grbStałeMiesiąc11.PerformLayout()
        Me.grbStałeMiesiąc10.ResumeLayout(False)
        Me.grbStałeMiesiąc10.PerformLayout()
        Me.grbStałeMiesiąc9.ResumeLayout(False)
        Me.grbStałeMiesiąc9.PerformLayout()
        Me.grbStałeMiesiąc8.ResumeLayout(False)
        Me.grbStałeMiesiąc8.PerformLayout()
        Me.grbStałeMiesiąc7.ResumeLayout(False)
        Me.grbStałeMiesiąc7.PerformLayout()
        Me.grbStałeMiesiąc6.ResumeLayout(False)
        Me.grbStałeMiesiąc6.PerformLayout()
        Me.grbStałeMiesiąc5.ResumeLayout(False)
        Me.grbStałeMiesiąc5.PerformLayout()
        Me.grbStałeMiesiąc4.ResumeLayout(False)
        Me.grbStałeMiesiąc4.PerformLayout()
        Me.grbStałeMiesiąc3.ResumeLayout(False)
        Me.grbStałeMiesiąc3.PerformLayout()
        Me.grbStałeMiesiąc2.ResumeLayout(False)
        Me.grbStałeMiesiąc2.PerformLayout()
        Me.grbStałeMiesiąc1.ResumeLayout(False)
        Me.grbStałeMiesiąc1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grbProcentMiesiąc12.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc11.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc10.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc9.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc8.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc7.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc6.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc5.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc4.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc3.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc2.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbProcentMiesiąc1.ResumeLayout(False)
        CType(Me.nmrProcentMiesiąc1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
