Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtStałeWynagrodzenieMiesiąc11
        '
        Me.txtStałeWynagrodzenieMiesiąc11.Name = "txtStałeWynagrodzenieMiesiąc11"
        Me.txtStałeWynagrodzenieMiesiąc11.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc11.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSkładnikiZmienne
        '
        Me.btnSkładnikiZmienne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSkładnikiZmienne.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnSkładnikiZmienne.Location = New System.Drawing.Point(5, 578)
        Me.btnSkładnikiZmienne.Name = "btnSkładnikiZmienne"
        Me.btnSkładnikiZmienne.Size = New System.Drawing.Size(247, 33)
        Me.btnSkładnikiZmienne.TabIndex = 111
        Me.btnSkładnikiZmienne.Text = "Dodaj składniki zmienne wynagrodzeń"
        Me.btnSkładnikiZmienne.UseVisualStyleBackColor = True
        '
        'grbStałeMiesiąc10
        '
        Me.grbStałeMiesiąc10.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc10.Controls.Add(Me.txtStałeZasiłekMiesiąc10)
        Me.grbStałeMiesiąc10.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc10)
        Me.grbStałeMiesiąc10.Location = New System.Drawing.Point(4, 424)
        Me.grbStałeMiesiąc10.Name = "grbStałeMiesiąc10"
        Me.grbStałeMiesiąc10.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc10.TabIndex = 15
        Me.grbStałeMiesiąc10.TabStop = False
        '
        'txtStałeZasiłekMiesiąc10
        '
        Me.txtStałeZasiłekMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc10.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc10.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc10.Name = "txtStałeZasiłekMiesiąc10"
        Me.txtStałeZasiłekMiesiąc10.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc10.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc10
        '
        Me.txtStałeWynagrodzenieMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc10.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc10.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc10.Name = "txtStałeWynagrodzenieMiesiąc10"
        Me.txtStałeWynagrodzenieMiesiąc10.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc10.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc9
        '
        Me.grbStałeMiesiąc9.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc9.Controls.Add(Me.txtStałeZasiłekMiesiąc9)
        Me.grbStałeMiesiąc9.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc9)
        Me.grbStałeMiesiąc9.Location = New System.Drawing.Point(4, 388)
        Me.grbStałeMiesiąc9.Name = "grbStałeMiesiąc9"
        Me.grbStałeMiesiąc9.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc9.TabIndex = 10
        Me.grbStałeMiesiąc9.TabStop = False
        '
        'txtStałeZasiłekMiesiąc9
        '
        Me.txtStałeZasiłekMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc9.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc9.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc9.Name = "txtStałeZasiłekMiesiąc9"
        Me.txtStałeZasiłekMiesiąc9.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc9.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc9
        '
        Me.txtStałeWynagrodzenieMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc9.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc9.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc9.Name = "txtStałeWynagrodzenieMiesiąc9"
        Me.txtStałeWynagrodzenieMiesiąc9.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc9.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc8
        '
        Me.grbStałeMiesiąc8.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc8.Controls.Add(Me.txtStałeZasiłekMiesiąc8)
        Me.grbStałeMiesiąc8.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc8)
        Me.grbStałeMiesiąc8.Location = New System.Drawing.Point(4, 352)
        Me.grbStałeMiesiąc8.Name = "grbStałeMiesiąc8"
        Me.grbStałeMiesiąc8.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc8.TabIndex = 9
        Me.grbStałeMiesiąc8.TabStop = False
        '
        'txtStałeZasiłekMiesiąc8
        '
        Me.txtStałeZasiłekMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc8.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc8.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc8.Name = "txtStałeZasiłekMiesiąc8"
        Me.txtStałeZasiłekMiesiąc8.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc8.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc8
        '
        Me.txtStałeWynagrodzenieMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc8.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc8.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc8.Name = "txtStałeWynagrodzenieMiesiąc8"
        Me.txtStałeWynagrodzenieMiesiąc8.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc8.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc7
        '
        Me.grbStałeMiesiąc7.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc7.Controls.Add(Me.txtStałeZasiłekMiesiąc7)
        Me.grbStałeMiesiąc7.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc7)
        Me.grbStałeMiesiąc7.Location = New System.Drawing.Point(4, 316)
        Me.grbStałeMiesiąc7.Name = "grbStałeMiesiąc7"
        Me.grbStałeMiesiąc7.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc7.TabIndex = 8
        Me.grbStałeMiesiąc7.TabStop = False
        '
        'txtStałeZasiłekMiesiąc7
        '
        Me.txtStałeZasiłekMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc7.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc7.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc7.Name = "txtStałeZasiłekMiesiąc7"
        Me.txtStałeZasiłekMiesiąc7.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc7.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc7
        '
        Me.txtStałeWynagrodzenieMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc7.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc7.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc7.Name = "txtStałeWynagrodzenieMiesiąc7"
        Me.txtStałeWynagrodzenieMiesiąc7.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc7.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc6
        '
        Me.grbStałeMiesiąc6.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc6.Controls.Add(Me.txtStałeZasiłekMiesiąc6)
        Me.grbStałeMiesiąc6.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc6)
        Me.grbStałeMiesiąc6.Location = New System.Drawing.Point(4, 280)
        Me.grbStałeMiesiąc6.Name = "grbStałeMiesiąc6"
        Me.grbStałeMiesiąc6.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc6.TabIndex = 7
        Me.grbStałeMiesiąc6.TabStop = False
        '
        'txtStałeZasiłekMiesiąc6
        '
        Me.txtStałeZasiłekMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc6.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc6.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc6.Name = "txtStałeZasiłekMiesiąc6"
        Me.txtStałeZasiłekMiesiąc6.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc6.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc6
        '
        Me.txtStałeWynagrodzenieMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc6.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc6.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc6.Name = "txtStałeWynagrodzenieMiesiąc6"
        Me.txtStałeWynagrodzenieMiesiąc6.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc6.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc5
        '
        Me.grbStałeMiesiąc5.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc5.Controls.Add(Me.txtStałeZasiłekMiesiąc5)
        Me.grbStałeMiesiąc5.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc5)
        Me.grbStałeMiesiąc5.Location = New System.Drawing.Point(4, 244)
        Me.grbStałeMiesiąc5.Name = "grbStałeMiesiąc5"
        Me.grbStałeMiesiąc5.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc5.TabIndex = 6
        Me.grbStałeMiesiąc5.TabStop = False
        '
        'txtStałeZasiłekMiesiąc5
        '
        Me.txtStałeZasiłekMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc5.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc5.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc5.Name = "txtStałeZasiłekMiesiąc5"
        Me.txtStałeZasiłekMiesiąc5.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc5.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc5
        '
        Me.txtStałeWynagrodzenieMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc5.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc5.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc5.Name = "txtStałeWynagrodzenieMiesiąc5"
        Me.txtStałeWynagrodzenieMiesiąc5.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc5.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc4
        '
        Me.grbStałeMiesiąc4.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc4.Controls.Add(Me.txtStałeZasiłekMiesiąc4)
        Me.grbStałeMiesiąc4.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc4)
        Me.grbStałeMiesiąc4.Location = New System.Drawing.Point(4, 208)
        Me.grbStałeMiesiąc4.Name = "grbStałeMiesiąc4"
        Me.grbStałeMiesiąc4.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc4.TabIndex = 5
        Me.grbStałeMiesiąc4.TabStop = False
        '
        'txtStałeZasiłekMiesiąc4
        '
        Me.txtStałeZasiłekMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc4.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc4.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc4.Name = "txtStałeZasiłekMiesiąc4"
        Me.txtStałeZasiłekMiesiąc4.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc4.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc4
        '
        Me.txtStałeWynagrodzenieMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc4.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc4.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc4.Name = "txtStałeWynagrodzenieMiesiąc4"
        Me.txtStałeWynagrodzenieMiesiąc4.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc4.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc3
        '
        Me.grbStałeMiesiąc3.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc3.Controls.Add(Me.txtStałeZasiłekMiesiąc3)
        Me.grbStałeMiesiąc3.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc3)
        Me.grbStałeMiesiąc3.Location = New System.Drawing.Point(4, 172)
        Me.grbStałeMiesiąc3.Name = "grbStałeMiesiąc3"
        Me.grbStałeMiesiąc3.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc3.TabIndex = 4
        Me.grbStałeMiesiąc3.TabStop = False
        '
        'txtStałeZasiłekMiesiąc3
        '
        Me.txtStałeZasiłekMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc3.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc3.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc3.Name = "txtStałeZasiłekMiesiąc3"
        Me.txtStałeZasiłekMiesiąc3.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc3.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc3
        '
        Me.txtStałeWynagrodzenieMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc3.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc3.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc3.Name = "txtStałeWynagrodzenieMiesiąc3"
        Me.txtStałeWynagrodzenieMiesiąc3.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc3.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc2
        '
        Me.grbStałeMiesiąc2.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc2.Controls.Add(Me.txtStałeZasiłekMiesiąc2)
        Me.grbStałeMiesiąc2.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc2)
        Me.grbStałeMiesiąc2.Location = New System.Drawing.Point(4, 136)
        Me.grbStałeMiesiąc2.Name = "grbStałeMiesiąc2"
        Me.grbStałeMiesiąc2.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc2.TabIndex = 3
        Me.grbStałeMiesiąc2.TabStop = False
        '
        'txtStałeZasiłekMiesiąc2
        '
        Me.txtStałeZasiłekMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc2.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc2.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc2.Name = "txtStałeZasiłekMiesiąc2"
        Me.txtStałeZasiłekMiesiąc2.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc2.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc2
        '
        Me.txtStałeWynagrodzenieMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc2.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc2.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc2.Name = "txtStałeWynagrodzenieMiesiąc2"
        Me.txtStałeWynagrodzenieMiesiąc2.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc2.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbStałeMiesiąc1
        '
        Me.grbStałeMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc1.Controls.Add(Me.txtStałeZasiłekMiesiąc1)
        Me.grbStałeMiesiąc1.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc1)
        Me.grbStałeMiesiąc1.Location = New System.Drawing.Point(4, 100)
        Me.grbStałeMiesiąc1.Name = "grbStałeMiesiąc1"
        Me.grbStałeMiesiąc1.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc1.TabIndex = 2
        Me.grbStałeMiesiąc1.TabStop = False
        '
        'txtStałeZasiłekMiesiąc1
        '
        Me.txtStałeZasiłekMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc1.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc1.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc1.Name = "txtStałeZasiłekMiesiąc1"
        Me.txtStałeZasiłekMiesiąc1.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc1.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStałeWynagrodzenieMiesiąc1
        '
        Me.txtStałeWynagrodzenieMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc1.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc1.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc1.Name = "txtStałeWynagrodzenieMiesiąc1"
        Me.txtStałeWynagrodzenieMiesiąc1.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc1.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Label13.Text = "Składniki stałe wynagrodzeń w kwocie brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       do wyn. chor." & _
            "                  do zasiłku chor.    "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(12, 613)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 109
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc12)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc11)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc10)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc9)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc8)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc7)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc6)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc5)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc4)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc3)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc2)
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc1)
        Me.GroupBox3.Controls.Add(Me.GroupBox30)
        Me.GroupBox3.Location = New System.Drawing.Point(964, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 569)
        Me.GroupBox3.TabIndex = 112
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Składki ZUS"
        '
        'grbProcentMiesiąc12
        '
        Me.grbProcentMiesiąc12.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc12.Controls.Add(Me.btnObliczMiesiąc12)
        Me.grbProcentMiesiąc12.Controls.Add(Me.nmrProcentMiesiąc12)
        Me.grbProcentMiesiąc12.Location = New System.Drawing.Point(4, 496)
        Me.grbProcentMiesiąc12.Name = "grbProcentMiesiąc12"
        Me.grbProcentMiesiąc12.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc12.TabIndex = 17
        Me.grbProcentMiesiąc12.TabStop = False
        '
        'btnObliczMiesiąc12
        '
        Me.btnObliczMiesiąc12.Location = New System.Drawing.Point(95, 9)
        Me.btnObliczMiesiąc12.Name = "btnObliczMiesiąc12"
        Me.btnObliczMiesiąc12.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc12.TabIndex = 22
        Me.btnObliczMiesiąc12.Text = "Oblicz"
        Me.btnObliczMiesiąc12.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc12
        '
        Me.nmrProcentMiesiąc12.DecimalPlaces = 2
        Me.nmrProcentMiesiąc12.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc12.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc12.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc12.Name = "nmrProcentMiesiąc12"
        Me.nmrProcentMiesiąc12.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc12.TabIndex = 20
        Me.nmrProcentMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc12.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc11
        '
        Me.grbProcentMiesiąc11.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc11.Controls.Add(Me.btnObliczMiesiąc11)
        Me.grbProcentMiesiąc11.Controls.Add(Me.nmrProcentMiesiąc11)
        Me.grbProcentMiesiąc11.Location = New System.Drawing.Point(4, 460)
        Me.grbProcentMiesiąc11.Name = "grbProcentMiesiąc11"
        Me.grbProcentMiesiąc11.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc11.TabIndex = 16
        Me.grbProcentMiesiąc11.TabStop = False
        '
        'btnObliczMiesiąc11
        '
        Me.btnObliczMiesiąc11.Location = New System.Drawing.Point(95, 9)
        Me.btnObliczMiesiąc11.Name = "btnObliczMiesiąc11"
        Me.btnObliczMiesiąc11.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc11.TabIndex = 22
        Me.btnObliczMiesiąc11.Text = "Oblicz"
        Me.btnObliczMiesiąc11.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc11
        '
        Me.nmrProcentMiesiąc11.DecimalPlaces = 2
        Me.nmrProcentMiesiąc11.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc11.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc11.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc11.Name = "nmrProcentMiesiąc11"
        Me.nmrProcentMiesiąc11.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc11.TabIndex = 20
        Me.nmrProcentMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc11.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc10
        '
        Me.grbProcentMiesiąc10.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc10.Controls.Add(Me.btnObliczMiesiąc10)
        Me.grbProcentMiesiąc10.Controls.Add(Me.nmrProcentMiesiąc10)
        Me.grbProcentMiesiąc10.Location = New System.Drawing.Point(4, 424)
        Me.grbProcentMiesiąc10.Name = "grbProcentMiesiąc10"
        Me.grbProcentMiesiąc10.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc10.TabIndex = 15
        Me.grbProcentMiesiąc10.TabStop = False
        '
        'btnObliczMiesiąc10
        '
        Me.btnObliczMiesiąc10.Location = New System.Drawing.Point(95, 10)
        Me.btnObliczMiesiąc10.Name = "btnObliczMiesiąc10"
        Me.btnObliczMiesiąc10.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc10.TabIndex = 22
        Me.btnObliczMiesiąc10.Text = "Oblicz"
        Me.btnObliczMiesiąc10.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc10
        '
        Me.nmrProcentMiesiąc10.DecimalPlaces = 2
        Me.nmrProcentMiesiąc10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc10.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc10.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc10.Name = "nmrProcentMiesiąc10"
        Me.nmrProcentMiesiąc10.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc10.TabIndex = 20
        Me.nmrProcentMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc10.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc9
        '
        Me.grbProcentMiesiąc9.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc9.Controls.Add(Me.btnObliczMiesiąc9)
        Me.grbProcentMiesiąc9.Controls.Add(Me.nmrProcentMiesiąc9)
        Me.grbProcentMiesiąc9.Location = New System.Drawing.Point(4, 388)
        Me.grbProcentMiesiąc9.Name = "grbProcentMiesiąc9"
        Me.grbProcentMiesiąc9.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc9.TabIndex = 10
        Me.grbProcentMiesiąc9.TabStop = False
        '
        'btnObliczMiesiąc9
        '
        Me.btnObliczMiesiąc9.Location = New System.Drawing.Point(95, 9)
        Me.btnObliczMiesiąc9.Name = "btnObliczMiesiąc9"
        Me.btnObliczMiesiąc9.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc9.TabIndex = 22
        Me.btnObliczMiesiąc9.Text = "Oblicz"
        Me.btnObliczMiesiąc9.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc9
        '
        Me.nmrProcentMiesiąc9.DecimalPlaces = 2
        Me.nmrProcentMiesiąc9.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc9.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc9.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc9.Name = "nmrProcentMiesiąc9"
        Me.nmrProcentMiesiąc9.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc9.TabIndex = 20
        Me.nmrProcentMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc9.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc8
        '
        Me.grbProcentMiesiąc8.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc8.Controls.Add(Me.btnObliczMiesiąc8)
        Me.grbProcentMiesiąc8.Controls.Add(Me.nmrProcentMiesiąc8)
        Me.grbProcentMiesiąc8.Location = New System.Drawing.Point(4, 352)
        Me.grbProcentMiesiąc8.Name = "grbProcentMiesiąc8"
        Me.grbProcentMiesiąc8.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc8.TabIndex = 9
        Me.grbProcentMiesiąc8.TabStop = False
        '
        'btnObliczMiesiąc8
        '
        Me.btnObliczMiesiąc8.Location = New System.Drawing.Point(95, 9)
        Me.btnObliczMiesiąc8.Name = "btnObliczMiesiąc8"
        Me.btnObliczMiesiąc8.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc8.TabIndex = 22
        Me.btnObliczMiesiąc8.Text = "Oblicz"
        Me.btnObliczMiesiąc8.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc8
        '
        Me.nmrProcentMiesiąc8.DecimalPlaces = 2
        Me.nmrProcentMiesiąc8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc8.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc8.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc8.Name = "nmrProcentMiesiąc8"
        Me.nmrProcentMiesiąc8.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc8.TabIndex = 20
        Me.nmrProcentMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc8.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc7
        '
        Me.grbProcentMiesiąc7.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc7.Controls.Add(Me.btnObliczMiesiąc7)
        Me.grbProcentMiesiąc7.Controls.Add(Me.nmrProcentMiesiąc7)
        Me.grbProcentMiesiąc7.Location = New System.Drawing.Point(4, 316)
        Me.grbProcentMiesiąc7.Name = "grbProcentMiesiąc7"
        Me.grbProcentMiesiąc7.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc7.TabIndex = 8
        Me.grbProcentMiesiąc7.TabStop = False
        '
        'btnObliczMiesiąc7
        '
        Me.btnObliczMiesiąc7.Location = New System.Drawing.Point(95, 10)
        Me.btnObliczMiesiąc7.Name = "btnObliczMiesiąc7"
        Me.btnObliczMiesiąc7.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc7.TabIndex = 22
        Me.btnObliczMiesiąc7.Text = "Oblicz"
        Me.btnObliczMiesiąc7.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc7
        '
        Me.nmrProcentMiesiąc7.DecimalPlaces = 2
        Me.nmrProcentMiesiąc7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc7.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc7.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc7.Name = "nmrProcentMiesiąc7"
        Me.nmrProcentMiesiąc7.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc7.TabIndex = 20
        Me.nmrProcentMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc7.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc6
        '
        Me.grbProcentMiesiąc6.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc6.Controls.Add(Me.btnObliczMiesiąc6)
        Me.grbProcentMiesiąc6.Controls.Add(Me.nmrProcentMiesiąc6)
        Me.grbProcentMiesiąc6.Location = New System.Drawing.Point(4, 280)
        Me.grbProcentMiesiąc6.Name = "grbProcentMiesiąc6"
        Me.grbProcentMiesiąc6.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc6.TabIndex = 7
        Me.grbProcentMiesiąc6.TabStop = False
        '
        'btnObliczMiesiąc6
        '
        Me.btnObliczMiesiąc6.Location = New System.Drawing.Point(95, 10)
        Me.btnObliczMiesiąc6.Name = "btnObliczMiesiąc6"
        Me.btnObliczMiesiąc6.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc6.TabIndex = 22
        Me.btnObliczMiesiąc6.Text = "Oblicz"
        Me.btnObliczMiesiąc6.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc6
        '
        Me.nmrProcentMiesiąc6.DecimalPlaces = 2
        Me.nmrProcentMiesiąc6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc6.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc6.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc6.Name = "nmrProcentMiesiąc6"
        Me.nmrProcentMiesiąc6.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc6.TabIndex = 20
        Me.nmrProcentMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc6.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc5
        '
        Me.grbProcentMiesiąc5.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc5.Controls.Add(Me.btnObliczMiesiąc5)
        Me.grbProcentMiesiąc5.Controls.Add(Me.nmrProcentMiesiąc5)
        Me.grbProcentMiesiąc5.Location = New System.Drawing.Point(4, 244)
        Me.grbProcentMiesiąc5.Name = "grbProcentMiesiąc5"
        Me.grbProcentMiesiąc5.Size = New System.Drawing.Size(180, 32)
        Me.grbProcentMiesiąc5.TabIndex = 6
        Me.grbProcentMiesiąc5.TabStop = False
        '
        'btnObliczMiesiąc5
        '
        Me.btnObliczMiesiąc5.Location = New System.Drawing.Point(95, 10)
        Me.btnObliczMiesiąc5.Name = "btnObliczMiesiąc5"
        Me.btnObliczMiesiąc5.Size = New System.Drawing.Size(75, 20)
        Me.btnObliczMiesiąc5.TabIndex = 22
        Me.btnObliczMiesiąc5.Text = "Oblicz"
        Me.btnObliczMiesiąc5.UseVisualStyleBackColor = True
        '
        'nmrProcentMiesiąc5
        '
        Me.nmrProcentMiesiąc5.DecimalPlaces = 2
        Me.nmrProcentMiesiąc5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc5.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc5.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc5.Name = "nmrProcentMiesiąc5"
        Me.nmrProcentMiesiąc5.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc5.TabIndex = 20
        Me.nmrProcentMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc5.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc4
        '
        Me.grbProcentMiesiąc4.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc4.Controls.Add(Me.btnObliczMiesiąc4)
        Me.grbProcentMiesiąc4.Controls.Add(Me.nmrProcentMiesiąc4)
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
        'nmrProcentMiesiąc4
        '
        Me.nmrProcentMiesiąc4.DecimalPlaces = 2
        Me.nmrProcentMiesiąc4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc4.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc4.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc4.Name = "nmrProcentMiesiąc4"
        Me.nmrProcentMiesiąc4.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc4.TabIndex = 20
        Me.nmrProcentMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc4.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc3
        '
        Me.grbProcentMiesiąc3.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc3.Controls.Add(Me.btnObliczMiesiąc3)
        Me.grbProcentMiesiąc3.Controls.Add(Me.nmrProcentMiesiąc3)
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
        'nmrProcentMiesiąc3
        '
        Me.nmrProcentMiesiąc3.DecimalPlaces = 2
        Me.nmrProcentMiesiąc3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc3.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc3.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc3.Name = "nmrProcentMiesiąc3"
        Me.nmrProcentMiesiąc3.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc3.TabIndex = 20
        Me.nmrProcentMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc3.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc2
        '
        Me.grbProcentMiesiąc2.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc2.Controls.Add(Me.btnObliczMiesiąc2)
        Me.grbProcentMiesiąc2.Controls.Add(Me.nmrProcentMiesiąc2)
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
        'nmrProcentMiesiąc2
        '
        Me.nmrProcentMiesiąc2.DecimalPlaces = 2
        Me.nmrProcentMiesiąc2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc2.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc2.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc2.Name = "nmrProcentMiesiąc2"
        Me.nmrProcentMiesiąc2.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc2.TabIndex = 20
        Me.nmrProcentMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc2.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'grbProcentMiesiąc1
        '
        Me.grbProcentMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc1.Controls.Add(Me.btnObliczMiesiąc1)
        Me.grbProcentMiesiąc1.Controls.Add(Me.nmrProcentMiesiąc1)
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
        'nmrProcentMiesiąc1
        '
        Me.nmrProcentMiesiąc1.DecimalPlaces = 2
        Me.nmrProcentMiesiąc1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcentMiesiąc1.Location = New System.Drawing.Point(20, 10)
        Me.nmrProcentMiesiąc1.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcentMiesiąc1.Name = "nmrProcentMiesiąc1"
        Me.nmrProcentMiesiąc1.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcentMiesiąc1.TabIndex = 20
        Me.nmrProcentMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcentMiesiąc1.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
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
        Me.Label18.Text = "Procent składki potrąconej"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label84.Location = New System.Drawing.Point(1159, 3)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(217, 28)
        Me.Label84.TabIndex = 113
        Me.Label84.Text = "Podstawa świadczeń"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox6.Controls.Add(Me.GroupBox32)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaSumaStałeZasiłekMiesiąc)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaSumaStałeWynagrodzenieMiesiąc)
        Me.GroupBox6.Controls.Add(Me.GroupBox31)
        Me.GroupBox6.Controls.Add(Me.GroupBox29)
        Me.GroupBox6.Controls.Add(Me.GroupBox28)
        Me.GroupBox6.Controls.Add(Me.GroupBox27)
        Me.GroupBox6.Controls.Add(Me.GroupBox26)
        Me.GroupBox6.Controls.Add(Me.GroupBox25)
        Me.GroupBox6.Controls.Add(Me.GroupBox24)
        Me.GroupBox6.Controls.Add(Me.GroupBox23)
        Me.GroupBox6.Controls.Add(Me.GroupBox22)
        Me.GroupBox6.Controls.Add(Me.GroupBox21)
        Me.GroupBox6.Controls.Add(Me.GroupBox20)
        Me.GroupBox6.Controls.Add(Me.GroupBox19)
    End Sub

End Class
