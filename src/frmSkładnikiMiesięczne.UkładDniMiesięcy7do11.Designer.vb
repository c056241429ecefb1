Partial Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.txtMiałPrzepracowaćMiesiąc12.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc12
        '
        Me.txtPrzepracowałMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc12.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc12.MaxLength = 2
        Me.txtPrzepracowałMiesiąc12.Name = "txtPrzepracowałMiesiąc12"
        Me.txtPrzepracowałMiesiąc12.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc12.TabIndex = 0
        Me.txtPrzepracowałMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc12
        '
        Me.lblMiesiąc12.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc12.Name = "lblMiesiąc12"
        Me.lblMiesiąc12.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc12.TabIndex = 0
        Me.lblMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox17.Controls.Add(Me.chbUrlop11)
        Me.GroupBox17.Controls.Add(Me.Label74)
        Me.GroupBox17.Controls.Add(Me.Label75)
        Me.GroupBox17.Controls.Add(Me.Label76)
        Me.GroupBox17.Controls.Add(Me.Label77)
        Me.GroupBox17.Controls.Add(Me.txtBezpłatny11)
        Me.GroupBox17.Controls.Add(Me.txtOpieka11)
        Me.GroupBox17.Controls.Add(Me.txtMacierzyński11)
        Me.GroupBox17.Controls.Add(Me.Label78)
        Me.GroupBox17.Controls.Add(Me.chbMiesiąc11)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.txtNieusprawiedliwiona11)
        Me.GroupBox17.Controls.Add(Me.txtChoroba11)
        Me.GroupBox17.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc11)
        Me.GroupBox17.Controls.Add(Me.txtPrzepracowałMiesiąc11)
        Me.GroupBox17.Controls.Add(Me.lblMiesiąc11)
        Me.GroupBox17.Location = New System.Drawing.Point(5, 460)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox17.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox17.TabIndex = 10
        Me.GroupBox17.TabStop = False
        '
        'chbUrlop11
        '
        Me.chbUrlop11.AutoSize = True
        Me.chbUrlop11.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop11.Name = "chbUrlop11"
        Me.chbUrlop11.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop11.TabIndex = 29
        Me.chbUrlop11.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(559, 13)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(15, 16)
        Me.Label74.TabIndex = 28
        Me.Label74.Text = "E"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(492, 13)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(15, 16)
        Me.Label75.TabIndex = 27
        Me.Label75.Text = "D"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(425, 13)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(15, 16)
        Me.Label76.TabIndex = 26
        Me.Label76.Text = "C"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(358, 13)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(15, 16)
        Me.Label77.TabIndex = 25
        Me.Label77.Text = "B"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny11
        '
        Me.txtBezpłatny11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny11.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny11.MaxLength = 2
        Me.txtBezpłatny11.Name = "txtBezpłatny11"
        Me.txtBezpłatny11.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny11.TabIndex = 4
        Me.txtBezpłatny11.Text = "0"
        Me.txtBezpłatny11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka11
        '
        Me.txtOpieka11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka11.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka11.MaxLength = 2
        Me.txtOpieka11.Name = "txtOpieka11"
        Me.txtOpieka11.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka11.TabIndex = 3
        Me.txtOpieka11.Text = "0"
        Me.txtOpieka11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński11
        '
        Me.txtMacierzyński11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński11.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński11.MaxLength = 2
        Me.txtMacierzyński11.Name = "txtMacierzyński11"
        Me.txtMacierzyński11.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński11.TabIndex = 2
        Me.txtMacierzyński11.Text = "0"
        Me.txtMacierzyński11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(291, 13)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(15, 16)
        Me.Label78.TabIndex = 21
        Me.Label78.Text = "A"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbMiesiąc11
        '
        Me.chbMiesiąc11.AutoSize = True
        Me.chbMiesiąc11.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc11.Name = "chbMiesiąc11"
        Me.chbMiesiąc11.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc11.TabIndex = 12
        Me.chbMiesiąc11.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(7, 9)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 16)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "11"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNieusprawiedliwiona11
        '
        Me.txtNieusprawiedliwiona11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona11.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona11.MaxLength = 2
        Me.txtNieusprawiedliwiona11.Name = "txtNieusprawiedliwiona11"
        Me.txtNieusprawiedliwiona11.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona11.TabIndex = 5
        Me.txtNieusprawiedliwiona11.Text = "0"
        Me.txtNieusprawiedliwiona11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba11
        '
        Me.txtChoroba11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba11.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba11.MaxLength = 2
        Me.txtChoroba11.Name = "txtChoroba11"
        Me.txtChoroba11.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba11.TabIndex = 1
        Me.txtChoroba11.Text = "0"
        Me.txtChoroba11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc11
        '
        Me.txtMiałPrzepracowaćMiesiąc11.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc11.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc11.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc11.Name = "txtMiałPrzepracowaćMiesiąc11"
        Me.txtMiałPrzepracowaćMiesiąc11.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc11.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc11
        '
        Me.txtPrzepracowałMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc11.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc11.MaxLength = 2
        Me.txtPrzepracowałMiesiąc11.Name = "txtPrzepracowałMiesiąc11"
        Me.txtPrzepracowałMiesiąc11.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc11.TabIndex = 0
        Me.txtPrzepracowałMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc11
        '
        Me.lblMiesiąc11.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc11.Name = "lblMiesiąc11"
        Me.lblMiesiąc11.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc11.TabIndex = 0
        Me.lblMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox16.Controls.Add(Me.chbUrlop10)
        Me.GroupBox16.Controls.Add(Me.Label69)
        Me.GroupBox16.Controls.Add(Me.Label70)
        Me.GroupBox16.Controls.Add(Me.Label71)
        Me.GroupBox16.Controls.Add(Me.Label72)
        Me.GroupBox16.Controls.Add(Me.txtBezpłatny10)
        Me.GroupBox16.Controls.Add(Me.txtOpieka10)
        Me.GroupBox16.Controls.Add(Me.txtMacierzyński10)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.chbMiesiąc10)
        Me.GroupBox16.Controls.Add(Me.Label50)
        Me.GroupBox16.Controls.Add(Me.txtNieusprawiedliwiona10)
        Me.GroupBox16.Controls.Add(Me.txtChoroba10)
        Me.GroupBox16.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc10)
        Me.GroupBox16.Controls.Add(Me.txtPrzepracowałMiesiąc10)
        Me.GroupBox16.Controls.Add(Me.lblMiesiąc10)
        Me.GroupBox16.Location = New System.Drawing.Point(5, 424)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox16.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox16.TabIndex = 9
        Me.GroupBox16.TabStop = False
        '
        'chbUrlop10
        '
        Me.chbUrlop10.AutoSize = True
        Me.chbUrlop10.Location = New System.Drawing.Point(635, 12)
        Me.chbUrlop10.Name = "chbUrlop10"
        Me.chbUrlop10.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop10.TabIndex = 29
        Me.chbUrlop10.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(559, 13)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(15, 16)
        Me.Label69.TabIndex = 28
        Me.Label69.Text = "E"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(492, 13)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(15, 16)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "D"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(425, 13)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(15, 16)
        Me.Label71.TabIndex = 26
        Me.Label71.Text = "C"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(358, 13)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(15, 16)
        Me.Label72.TabIndex = 25
        Me.Label72.Text = "B"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny10
        '
        Me.txtBezpłatny10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny10.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny10.MaxLength = 2
        Me.txtBezpłatny10.Name = "txtBezpłatny10"
        Me.txtBezpłatny10.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny10.TabIndex = 4
        Me.txtBezpłatny10.Text = "0"
        Me.txtBezpłatny10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka10
        '
        Me.txtOpieka10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka10.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka10.MaxLength = 2
        Me.txtOpieka10.Name = "txtOpieka10"
        Me.txtOpieka10.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka10.TabIndex = 3
        Me.txtOpieka10.Text = "0"
        Me.txtOpieka10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński10
        '
        Me.txtMacierzyński10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński10.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński10.MaxLength = 2
        Me.txtMacierzyński10.Name = "txtMacierzyński10"
        Me.txtMacierzyński10.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński10.TabIndex = 2
        Me.txtMacierzyński10.Text = "0"
        Me.txtMacierzyński10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(291, 13)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(15, 16)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = "A"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbMiesiąc10
        '
        Me.chbMiesiąc10.AutoSize = True
        Me.chbMiesiąc10.Location = New System.Drawing.Point(39, 11)
        Me.chbMiesiąc10.Name = "chbMiesiąc10"
        Me.chbMiesiąc10.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc10.TabIndex = 12
        Me.chbMiesiąc10.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(7, 9)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 16)
        Me.Label50.TabIndex = 10
        Me.Label50.Text = "10"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNieusprawiedliwiona10
        '
        Me.txtNieusprawiedliwiona10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona10.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona10.MaxLength = 2
        Me.txtNieusprawiedliwiona10.Name = "txtNieusprawiedliwiona10"
        Me.txtNieusprawiedliwiona10.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona10.TabIndex = 5
        Me.txtNieusprawiedliwiona10.Text = "0"
        Me.txtNieusprawiedliwiona10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba10
        '
        Me.txtChoroba10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba10.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba10.MaxLength = 2
        Me.txtChoroba10.Name = "txtChoroba10"
        Me.txtChoroba10.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba10.TabIndex = 1
        Me.txtChoroba10.Text = "0"
        Me.txtChoroba10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc10
        '
        Me.txtMiałPrzepracowaćMiesiąc10.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc10.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc10.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc10.Name = "txtMiałPrzepracowaćMiesiąc10"
        Me.txtMiałPrzepracowaćMiesiąc10.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc10.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc10
        '
        Me.txtPrzepracowałMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc10.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc10.MaxLength = 2
        Me.txtPrzepracowałMiesiąc10.Name = "txtPrzepracowałMiesiąc10"
        Me.txtPrzepracowałMiesiąc10.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc10.TabIndex = 0
        Me.txtPrzepracowałMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc10
        '
        Me.lblMiesiąc10.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc10.Name = "lblMiesiąc10"
        Me.lblMiesiąc10.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc10.TabIndex = 0
        Me.lblMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox15.Controls.Add(Me.chbUrlop9)
        Me.GroupBox15.Controls.Add(Me.Label64)
        Me.GroupBox15.Controls.Add(Me.Label65)
        Me.GroupBox15.Controls.Add(Me.Label66)
        Me.GroupBox15.Controls.Add(Me.Label67)
        Me.GroupBox15.Controls.Add(Me.txtBezpłatny9)
        Me.GroupBox15.Controls.Add(Me.txtOpieka9)
        Me.GroupBox15.Controls.Add(Me.txtMacierzyński9)
        Me.GroupBox15.Controls.Add(Me.Label68)
        Me.GroupBox15.Controls.Add(Me.chbMiesiąc9)
        Me.GroupBox15.Controls.Add(Me.Label45)
        Me.GroupBox15.Controls.Add(Me.txtNieusprawiedliwiona9)
        Me.GroupBox15.Controls.Add(Me.txtChoroba9)
        Me.GroupBox15.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc9)
        Me.GroupBox15.Controls.Add(Me.txtPrzepracowałMiesiąc9)
        Me.GroupBox15.Controls.Add(Me.lblMiesiąc9)
        Me.GroupBox15.Location = New System.Drawing.Point(5, 388)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox15.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox15.TabIndex = 8
        Me.GroupBox15.TabStop = False
        '
        'chbUrlop9
        '
        Me.chbUrlop9.AutoSize = True
        Me.chbUrlop9.Location = New System.Drawing.Point(635, 12)
        Me.chbUrlop9.Name = "chbUrlop9"
        Me.chbUrlop9.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop9.TabIndex = 29
        Me.chbUrlop9.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(559, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(15, 16)
        Me.Label64.TabIndex = 28
        Me.Label64.Text = "E"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(492, 13)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(15, 16)
        Me.Label65.TabIndex = 27
        Me.Label65.Text = "D"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(425, 13)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(15, 16)
        Me.Label66.TabIndex = 26
        Me.Label66.Text = "C"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(358, 13)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(15, 16)
        Me.Label67.TabIndex = 25
        Me.Label67.Text = "B"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny9
        '
        Me.txtBezpłatny9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny9.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny9.MaxLength = 2
        Me.txtBezpłatny9.Name = "txtBezpłatny9"
        Me.txtBezpłatny9.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny9.TabIndex = 4
        Me.txtBezpłatny9.Text = "0"
        Me.txtBezpłatny9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka9
        '
        Me.txtOpieka9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka9.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka9.MaxLength = 2
        Me.txtOpieka9.Name = "txtOpieka9"
        Me.txtOpieka9.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka9.TabIndex = 3
        Me.txtOpieka9.Text = "0"
        Me.txtOpieka9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński9
        '
        Me.txtMacierzyński9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński9.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński9.MaxLength = 2
        Me.txtMacierzyński9.Name = "txtMacierzyński9"
        Me.txtMacierzyński9.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński9.TabIndex = 2
        Me.txtMacierzyński9.Text = "0"
        Me.txtMacierzyński9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(291, 13)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(15, 16)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "A"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbMiesiąc9
        '
        Me.chbMiesiąc9.AutoSize = True
        Me.chbMiesiąc9.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc9.Name = "chbMiesiąc9"
        Me.chbMiesiąc9.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc9.TabIndex = 12
        Me.chbMiesiąc9.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(7, 9)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(23, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "9"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNieusprawiedliwiona9
        '
        Me.txtNieusprawiedliwiona9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona9.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona9.MaxLength = 2
        Me.txtNieusprawiedliwiona9.Name = "txtNieusprawiedliwiona9"
        Me.txtNieusprawiedliwiona9.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona9.TabIndex = 5
        Me.txtNieusprawiedliwiona9.Text = "0"
        Me.txtNieusprawiedliwiona9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba9
        '
        Me.txtChoroba9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba9.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba9.MaxLength = 2
        Me.txtChoroba9.Name = "txtChoroba9"
        Me.txtChoroba9.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba9.TabIndex = 1
        Me.txtChoroba9.Text = "0"
        Me.txtChoroba9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc9
        '
        Me.txtMiałPrzepracowaćMiesiąc9.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc9.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc9.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc9.Name = "txtMiałPrzepracowaćMiesiąc9"
        Me.txtMiałPrzepracowaćMiesiąc9.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc9.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc9
        '
        Me.txtPrzepracowałMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc9.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc9.MaxLength = 2
        Me.txtPrzepracowałMiesiąc9.Name = "txtPrzepracowałMiesiąc9"
        Me.txtPrzepracowałMiesiąc9.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc9.TabIndex = 0
        Me.txtPrzepracowałMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc9
        '
        Me.lblMiesiąc9.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc9.Name = "lblMiesiąc9"
        Me.lblMiesiąc9.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc9.TabIndex = 0
        Me.lblMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox14.Controls.Add(Me.chbUrlop8)
        Me.GroupBox14.Controls.Add(Me.Label58)
        Me.GroupBox14.Controls.Add(Me.Label59)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Controls.Add(Me.Label62)
        Me.GroupBox14.Controls.Add(Me.txtBezpłatny8)
        Me.GroupBox14.Controls.Add(Me.txtOpieka8)
        Me.GroupBox14.Controls.Add(Me.txtMacierzyński8)
        Me.GroupBox14.Controls.Add(Me.Label63)
        Me.GroupBox14.Controls.Add(Me.chbMiesiąc8)
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.txtNieusprawiedliwiona8)
        Me.GroupBox14.Controls.Add(Me.txtChoroba8)
        Me.GroupBox14.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc8)
        Me.GroupBox14.Controls.Add(Me.txtPrzepracowałMiesiąc8)
        Me.GroupBox14.Controls.Add(Me.lblMiesiąc8)
        Me.GroupBox14.Location = New System.Drawing.Point(5, 352)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox14.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox14.TabIndex = 7
        Me.GroupBox14.TabStop = False
        '
        'chbUrlop8
        '
        Me.chbUrlop8.AutoSize = True
        Me.chbUrlop8.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop8.Name = "chbUrlop8"
        Me.chbUrlop8.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop8.TabIndex = 29
        Me.chbUrlop8.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(559, 13)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 16)
        Me.Label58.TabIndex = 28
        Me.Label58.Text = "E"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(492, 13)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(15, 16)
        Me.Label59.TabIndex = 27
        Me.Label59.Text = "D"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(425, 13)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(15, 16)
        Me.Label60.TabIndex = 26
        Me.Label60.Text = "C"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(358, 13)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(15, 16)
        Me.Label62.TabIndex = 25
        Me.Label62.Text = "B"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny8
        '
        Me.txtBezpłatny8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny8.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny8.MaxLength = 2
        Me.txtBezpłatny8.Name = "txtBezpłatny8"
        Me.txtBezpłatny8.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny8.TabIndex = 4
        Me.txtBezpłatny8.Text = "0"
        Me.txtBezpłatny8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka8
        '
        Me.txtOpieka8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka8.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka8.MaxLength = 2
        Me.txtOpieka8.Name = "txtOpieka8"
        Me.txtOpieka8.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka8.TabIndex = 3
        Me.txtOpieka8.Text = "0"
        Me.txtOpieka8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński8
        '
        Me.txtMacierzyński8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński8.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński8.MaxLength = 2
        Me.txtMacierzyński8.Name = "txtMacierzyński8"
        Me.txtMacierzyński8.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński8.TabIndex = 2
        Me.txtMacierzyński8.Text = "0"
        Me.txtMacierzyński8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(291, 13)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(15, 16)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "A"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbMiesiąc8
        '
        Me.chbMiesiąc8.AutoSize = True
        Me.chbMiesiąc8.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc8.Name = "chbMiesiąc8"
        Me.chbMiesiąc8.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc8.TabIndex = 12
        Me.chbMiesiąc8.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(7, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 16)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "8"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNieusprawiedliwiona8
        '
        Me.txtNieusprawiedliwiona8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona8.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona8.MaxLength = 2
        Me.txtNieusprawiedliwiona8.Name = "txtNieusprawiedliwiona8"
        Me.txtNieusprawiedliwiona8.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona8.TabIndex = 5
        Me.txtNieusprawiedliwiona8.Text = "0"
        Me.txtNieusprawiedliwiona8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba8
        '
        Me.txtChoroba8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba8.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba8.MaxLength = 2
        Me.txtChoroba8.Name = "txtChoroba8"
        Me.txtChoroba8.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba8.TabIndex = 1
        Me.txtChoroba8.Text = "0"
        Me.txtChoroba8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc8
        '
        Me.txtMiałPrzepracowaćMiesiąc8.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc8.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc8.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc8.Name = "txtMiałPrzepracowaćMiesiąc8"
        Me.txtMiałPrzepracowaćMiesiąc8.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc8.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc8
        '
        Me.txtPrzepracowałMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc8.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc8.MaxLength = 2
        Me.txtPrzepracowałMiesiąc8.Name = "txtPrzepracowałMiesiąc8"
        Me.txtPrzepracowałMiesiąc8.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc8.TabIndex = 0
        Me.txtPrzepracowałMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc8
        '
        Me.lblMiesiąc8.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc8.Name = "lblMiesiąc8"
        Me.lblMiesiąc8.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc8.TabIndex = 0
        Me.lblMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox13.Controls.Add(Me.chbUrlop7)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.txtBezpłatny7)
        Me.GroupBox13.Controls.Add(Me.txtOpieka7)
        Me.GroupBox13.Controls.Add(Me.txtMacierzyński7)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.chbMiesiąc7)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.txtNieusprawiedliwiona7)
        Me.GroupBox13.Controls.Add(Me.txtChoroba7)
        Me.GroupBox13.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc7)
        Me.GroupBox13.Controls.Add(Me.txtPrzepracowałMiesiąc7)
        Me.GroupBox13.Controls.Add(Me.lblMiesiąc7)
        Me.GroupBox13.Location = New System.Drawing.Point(5, 316)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox13.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        '
        'chbUrlop7
        '
        Me.chbUrlop7.AutoSize = True
        Me.chbUrlop7.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop7.Name = "chbUrlop7"
        Me.chbUrlop7.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop7.TabIndex = 29
        Me.chbUrlop7.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(559, 13)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 16)
        Me.Label51.TabIndex = 28
        Me.Label51.Text = "E"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(492, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 16)
        Me.Label52.TabIndex = 27
        Me.Label52.Text = "D"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(425, 13)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 16)
        Me.Label54.TabIndex = 26
        Me.Label54.Text = "C"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(358, 13)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(15, 16)
        Me.Label55.TabIndex = 25
        Me.Label55.Text = "B"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBezpłatny7
        '
        Me.txtBezpłatny7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny7.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny7.MaxLength = 2
        Me.txtBezpłatny7.Name = "txtBezpłatny7"
        Me.txtBezpłatny7.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny7.TabIndex = 4
        Me.txtBezpłatny7.Text = "0"
        Me.txtBezpłatny7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpieka7
        '
        Me.txtOpieka7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka7.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka7.MaxLength = 2
        Me.txtOpieka7.Name = "txtOpieka7"
        Me.txtOpieka7.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka7.TabIndex = 3
        Me.txtOpieka7.Text = "0"
        Me.txtOpieka7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMacierzyński7
        '
        Me.txtMacierzyński7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński7.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński7.MaxLength = 2
        Me.txtMacierzyński7.Name = "txtMacierzyński7"
        Me.txtMacierzyński7.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński7.TabIndex = 2
        Me.txtMacierzyński7.Text = "0"
        Me.txtMacierzyński7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(291, 13)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(15, 16)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "A"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbMiesiąc7
        '
        Me.chbMiesiąc7.AutoSize = True
        Me.chbMiesiąc7.Location = New System.Drawing.Point(39, 11)
        Me.chbMiesiąc7.Name = "chbMiesiąc7"
        Me.chbMiesiąc7.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc7.TabIndex = 12
        Me.chbMiesiąc7.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(7, 9)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 16)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "7"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNieusprawiedliwiona7
        '
        Me.txtNieusprawiedliwiona7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona7.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona7.MaxLength = 2
        Me.txtNieusprawiedliwiona7.Name = "txtNieusprawiedliwiona7"
        Me.txtNieusprawiedliwiona7.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona7.TabIndex = 5
        Me.txtNieusprawiedliwiona7.Text = "0"
        Me.txtNieusprawiedliwiona7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChoroba7
        '
        Me.txtChoroba7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba7.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba7.MaxLength = 2
        Me.txtChoroba7.Name = "txtChoroba7"
        Me.txtChoroba7.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba7.TabIndex = 1
        Me.txtChoroba7.Text = "0"
        Me.txtChoroba7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc7
        '
        Me.txtMiałPrzepracowaćMiesiąc7.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc7.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc7.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc7.Name = "txtMiałPrzepracowaćMiesiąc7"
        Me.txtMiałPrzepracowaćMiesiąc7.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc7.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracowałMiesiąc7
        '
        Me.txtPrzepracowałMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc7.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc7.MaxLength = 2
        Me.txtPrzepracowałMiesiąc7.Name = "txtPrzepracowałMiesiąc7"
        Me.txtPrzepracowałMiesiąc7.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc7.TabIndex = 0
        Me.txtPrzepracowałMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMiesiąc7
        '
        Me.lblMiesiąc7.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc7.Name = "lblMiesiąc7"
        Me.lblMiesiąc7.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc7.TabIndex = 0
        Me.lblMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox12.Controls.Add(Me.chbUrlop6)
        Me.GroupBox12.Controls.Add(Me.Label44)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.txtBezpłatny6)
        Me.GroupBox12.Controls.Add(Me.txtOpieka6)
        Me.GroupBox12.Controls.Add(Me.txtMacierzyński6)
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.chbMiesiąc6)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.txtNieusprawiedliwiona6)
        Me.GroupBox12.Controls.Add(Me.txtChoroba6)
        Me.GroupBox12.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc6)
        Me.GroupBox12.Controls.Add(Me.txtPrzepracowałMiesiąc6)
        Me.GroupBox12.Controls.Add(Me.lblMiesiąc6)
        Me.GroupBox12.Location = New System.Drawing.Point(5, 280)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox12.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        '
        'chbUrlop6
        '
        Me.chbUrlop6.AutoSize = True
        Me.chbUrlop6.Location = New System.Drawing.Point(635, 12)
        Me.chbUrlop6.Name = "chbUrlop6"
        Me.chbUrlop6.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop6.TabIndex = 29
        Me.chbUrlop6.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(559, 13)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(15, 16)
        Me.Label44.TabIndex = 28
        Me.Label44.Text = "E"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(492, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(15, 16)
        Me.Label46.TabIndex = 27
        Me.Label46.Text = "D"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(425, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(15, 16)
        Me.Label47.TabIndex = 26
        Me.Label47.Text = "C"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(358, 13)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(15, 16)
        Me.Label48.TabIndex = 25
        Me.Label48.Text = "B"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
