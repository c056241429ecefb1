Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'txtBezpłatny6
        Me.txtBezpłatny6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny6.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny6.MaxLength = 2
        Me.txtBezpłatny6.Name = "txtBezpłatny6"
        Me.txtBezpłatny6.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny6.TabIndex = 4
        Me.txtBezpłatny6.Text = "0"
        Me.txtBezpłatny6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtOpieka6
        Me.txtOpieka6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka6.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka6.MaxLength = 2
        Me.txtOpieka6.Name = "txtOpieka6"
        Me.txtOpieka6.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka6.TabIndex = 3
        Me.txtOpieka6.Text = "0"
        Me.txtOpieka6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMacierzyński6
        Me.txtMacierzyński6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński6.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński6.MaxLength = 2
        Me.txtMacierzyński6.Name = "txtMacierzyński6"
        Me.txtMacierzyński6.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński6.TabIndex = 2
        Me.txtMacierzyński6.Text = "0"
        Me.txtMacierzyński6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label49
        Me.Label49.Location = New System.Drawing.Point(291, 13)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(15, 16)
        Me.Label49.TabIndex = 21
        Me.Label49.Text = "A"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'chbMiesiąc6
        Me.chbMiesiąc6.AutoSize = True
        Me.chbMiesiąc6.Location = New System.Drawing.Point(39, 11)
        Me.chbMiesiąc6.Name = "chbMiesiąc6"
        Me.chbMiesiąc6.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc6.TabIndex = 12
        Me.chbMiesiąc6.UseVisualStyleBackColor = True
        'Label30
        Me.Label30.Location = New System.Drawing.Point(7, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 16)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "6"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtNieusprawiedliwiona6
        Me.txtNieusprawiedliwiona6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona6.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona6.MaxLength = 2
        Me.txtNieusprawiedliwiona6.Name = "txtNieusprawiedliwiona6"
        Me.txtNieusprawiedliwiona6.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona6.TabIndex = 5
        Me.txtNieusprawiedliwiona6.Text = "0"
        Me.txtNieusprawiedliwiona6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtChoroba6
        Me.txtChoroba6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba6.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba6.MaxLength = 2
        Me.txtChoroba6.Name = "txtChoroba6"
        Me.txtChoroba6.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba6.TabIndex = 1
        Me.txtChoroba6.Text = "0"
        Me.txtChoroba6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMiałPrzepracowaćMiesiąc6
        Me.txtMiałPrzepracowaćMiesiąc6.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc6.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc6.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc6.Name = "txtMiałPrzepracowaćMiesiąc6"
        Me.txtMiałPrzepracowaćMiesiąc6.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc6.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtPrzepracowałMiesiąc6
        Me.txtPrzepracowałMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc6.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc6.MaxLength = 2
        Me.txtPrzepracowałMiesiąc6.Name = "txtPrzepracowałMiesiąc6"
        Me.txtPrzepracowałMiesiąc6.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc6.TabIndex = 0
        Me.txtPrzepracowałMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblMiesiąc6
        Me.lblMiesiąc6.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc6.Name = "lblMiesiąc6"
        Me.lblMiesiąc6.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc6.TabIndex = 0
        Me.lblMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox11
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox11.Controls.Add(Me.chbUrlop5)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.Label41)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.txtBezpłatny5)
        Me.GroupBox11.Controls.Add(Me.txtOpieka5)
        Me.GroupBox11.Controls.Add(Me.txtMacierzyński5)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.chbMiesiąc5)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.txtNieusprawiedliwiona5)
        Me.GroupBox11.Controls.Add(Me.txtChoroba5)
        Me.GroupBox11.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc5)
        Me.GroupBox11.Controls.Add(Me.txtPrzepracowałMiesiąc5)
        Me.GroupBox11.Controls.Add(Me.lblMiesiąc5)
        Me.GroupBox11.Location = New System.Drawing.Point(5, 244)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox11.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        'chbUrlop5
        Me.chbUrlop5.AutoSize = True
        Me.chbUrlop5.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop5.Name = "chbUrlop5"
        Me.chbUrlop5.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop5.TabIndex = 29
        Me.chbUrlop5.UseVisualStyleBackColor = True
        'Label38
        Me.Label38.Location = New System.Drawing.Point(559, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(15, 16)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "E"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label39
        Me.Label39.Location = New System.Drawing.Point(492, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(15, 16)
        Me.Label39.TabIndex = 27
        Me.Label39.Text = "D"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label41
        Me.Label41.Location = New System.Drawing.Point(425, 13)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(15, 16)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "C"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label42
        Me.Label42.Location = New System.Drawing.Point(358, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(15, 16)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "B"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtBezpłatny5
        Me.txtBezpłatny5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny5.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny5.MaxLength = 2
        Me.txtBezpłatny5.Name = "txtBezpłatny5"
        Me.txtBezpłatny5.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny5.TabIndex = 4
        Me.txtBezpłatny5.Text = "0"
        Me.txtBezpłatny5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtOpieka5
        Me.txtOpieka5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka5.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka5.MaxLength = 2
        Me.txtOpieka5.Name = "txtOpieka5"
        Me.txtOpieka5.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka5.TabIndex = 3
        Me.txtOpieka5.Text = "0"
        Me.txtOpieka5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMacierzyński5
        Me.txtMacierzyński5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński5.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński5.MaxLength = 2
        Me.txtMacierzyński5.Name = "txtMacierzyński5"
        Me.txtMacierzyński5.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński5.TabIndex = 2
        Me.txtMacierzyński5.Text = "0"
        Me.txtMacierzyński5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label43
        Me.Label43.Location = New System.Drawing.Point(291, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 16)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "A"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'chbMiesiąc5
        Me.chbMiesiąc5.AutoSize = True
        Me.chbMiesiąc5.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc5.Name = "chbMiesiąc5"
        Me.chbMiesiąc5.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc5.TabIndex = 12
        Me.chbMiesiąc5.UseVisualStyleBackColor = True
        'Label25
        Me.Label25.Location = New System.Drawing.Point(7, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 16)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "5"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtNieusprawiedliwiona5
        Me.txtNieusprawiedliwiona5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona5.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona5.MaxLength = 2
        Me.txtNieusprawiedliwiona5.Name = "txtNieusprawiedliwiona5"
        Me.txtNieusprawiedliwiona5.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona5.TabIndex = 5
        Me.txtNieusprawiedliwiona5.Text = "0"
        Me.txtNieusprawiedliwiona5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtChoroba5
        Me.txtChoroba5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba5.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba5.MaxLength = 2
        Me.txtChoroba5.Name = "txtChoroba5"
        Me.txtChoroba5.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba5.TabIndex = 1
        Me.txtChoroba5.Text = "0"
        Me.txtChoroba5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMiałPrzepracowaćMiesiąc5
        Me.txtMiałPrzepracowaćMiesiąc5.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc5.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc5.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc5.Name = "txtMiałPrzepracowaćMiesiąc5"
        Me.txtMiałPrzepracowaćMiesiąc5.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc5.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtPrzepracowałMiesiąc5
        Me.txtPrzepracowałMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc5.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc5.MaxLength = 2
        Me.txtPrzepracowałMiesiąc5.Name = "txtPrzepracowałMiesiąc5"
        Me.txtPrzepracowałMiesiąc5.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc5.TabIndex = 0
        Me.txtPrzepracowałMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblMiesiąc5
        Me.lblMiesiąc5.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc5.Name = "lblMiesiąc5"
        Me.lblMiesiąc5.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc5.TabIndex = 0
        Me.lblMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox10
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Controls.Add(Me.chbUrlop4)
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Controls.Add(Me.txtBezpłatny4)
        Me.GroupBox10.Controls.Add(Me.txtOpieka4)
        Me.GroupBox10.Controls.Add(Me.txtMacierzyński4)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Controls.Add(Me.chbMiesiąc4)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Controls.Add(Me.txtNieusprawiedliwiona4)
        Me.GroupBox10.Controls.Add(Me.txtChoroba4)
        Me.GroupBox10.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc4)
        Me.GroupBox10.Controls.Add(Me.txtPrzepracowałMiesiąc4)
        Me.GroupBox10.Controls.Add(Me.lblMiesiąc4)
        Me.GroupBox10.Location = New System.Drawing.Point(5, 208)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox10.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        'chbUrlop4
        Me.chbUrlop4.AutoSize = True
        Me.chbUrlop4.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop4.Name = "chbUrlop4"
        Me.chbUrlop4.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop4.TabIndex = 29
        Me.chbUrlop4.UseVisualStyleBackColor = True
        'Label32
        Me.Label32.Location = New System.Drawing.Point(559, 13)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 16)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "E"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label33
        Me.Label33.Location = New System.Drawing.Point(492, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 16)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "D"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label34
        Me.Label34.Location = New System.Drawing.Point(425, 13)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 16)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "C"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label36
        Me.Label36.Location = New System.Drawing.Point(358, 13)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 16)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "B"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtBezpłatny4
        Me.txtBezpłatny4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny4.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny4.MaxLength = 2
        Me.txtBezpłatny4.Name = "txtBezpłatny4"
        Me.txtBezpłatny4.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny4.TabIndex = 4
        Me.txtBezpłatny4.Text = "0"
        Me.txtBezpłatny4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtOpieka4
        Me.txtOpieka4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka4.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka4.MaxLength = 2
        Me.txtOpieka4.Name = "txtOpieka4"
        Me.txtOpieka4.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka4.TabIndex = 3
        Me.txtOpieka4.Text = "0"
        Me.txtOpieka4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMacierzyński4
        Me.txtMacierzyński4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński4.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński4.MaxLength = 2
        Me.txtMacierzyński4.Name = "txtMacierzyński4"
        Me.txtMacierzyński4.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński4.TabIndex = 2
        Me.txtMacierzyński4.Text = "0"
        Me.txtMacierzyński4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label37
        Me.Label37.Location = New System.Drawing.Point(291, 13)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(15, 16)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "A"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'chbMiesiąc4
        Me.chbMiesiąc4.AutoSize = True
        Me.chbMiesiąc4.Location = New System.Drawing.Point(39, 11)
        Me.chbMiesiąc4.Name = "chbMiesiąc4"
        Me.chbMiesiąc4.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc4.TabIndex = 12
        Me.chbMiesiąc4.UseVisualStyleBackColor = True
        'Label20
        Me.Label20.Location = New System.Drawing.Point(7, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 16)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "4"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtNieusprawiedliwiona4
        Me.txtNieusprawiedliwiona4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona4.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona4.MaxLength = 2
        Me.txtNieusprawiedliwiona4.Name = "txtNieusprawiedliwiona4"
        Me.txtNieusprawiedliwiona4.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona4.TabIndex = 5
        Me.txtNieusprawiedliwiona4.Text = "0"
        Me.txtNieusprawiedliwiona4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtChoroba4
        Me.txtChoroba4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba4.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba4.MaxLength = 2
        Me.txtChoroba4.Name = "txtChoroba4"
        Me.txtChoroba4.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba4.TabIndex = 1
        Me.txtChoroba4.Text = "0"
        Me.txtChoroba4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMiałPrzepracowaćMiesiąc4
        Me.txtMiałPrzepracowaćMiesiąc4.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc4.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc4.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc4.Name = "txtMiałPrzepracowaćMiesiąc4"
        Me.txtMiałPrzepracowaćMiesiąc4.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc4.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtPrzepracowałMiesiąc4
        Me.txtPrzepracowałMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc4.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc4.MaxLength = 2
        Me.txtPrzepracowałMiesiąc4.Name = "txtPrzepracowałMiesiąc4"
        Me.txtPrzepracowałMiesiąc4.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc4.TabIndex = 0
        Me.txtPrzepracowałMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblMiesiąc4
        Me.lblMiesiąc4.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc4.Name = "lblMiesiąc4"
        Me.lblMiesiąc4.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc4.TabIndex = 0
        Me.lblMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox9
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.chbUrlop3)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.txtBezpłatny3)
        Me.GroupBox9.Controls.Add(Me.txtOpieka3)
        Me.GroupBox9.Controls.Add(Me.txtMacierzyński3)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.chbMiesiąc3)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.txtNieusprawiedliwiona3)
        Me.GroupBox9.Controls.Add(Me.txtChoroba3)
        Me.GroupBox9.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc3)
        Me.GroupBox9.Controls.Add(Me.txtPrzepracowałMiesiąc3)
        Me.GroupBox9.Controls.Add(Me.lblMiesiąc3)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 172)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox9.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        'chbUrlop3
        Me.chbUrlop3.AutoSize = True
        Me.chbUrlop3.Location = New System.Drawing.Point(635, 12)
        Me.chbUrlop3.Name = "chbUrlop3"
        Me.chbUrlop3.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop3.TabIndex = 29
        Me.chbUrlop3.UseVisualStyleBackColor = True
        'Label22
        Me.Label22.Location = New System.Drawing.Point(559, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 16)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "E"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label26
        Me.Label26.Location = New System.Drawing.Point(492, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 16)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "D"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label27
        Me.Label27.Location = New System.Drawing.Point(425, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 16)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "C"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label29
        Me.Label29.Location = New System.Drawing.Point(358, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(15, 16)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "B"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtBezpłatny3
        Me.txtBezpłatny3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny3.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny3.MaxLength = 2
        Me.txtBezpłatny3.Name = "txtBezpłatny3"
        Me.txtBezpłatny3.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny3.TabIndex = 4
        Me.txtBezpłatny3.Text = "0"
        Me.txtBezpłatny3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtOpieka3
        Me.txtOpieka3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka3.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka3.MaxLength = 2
        Me.txtOpieka3.Name = "txtOpieka3"
        Me.txtOpieka3.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka3.TabIndex = 3
        Me.txtOpieka3.Text = "0"
        Me.txtOpieka3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMacierzyński3
        Me.txtMacierzyński3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński3.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński3.MaxLength = 2
        Me.txtMacierzyński3.Name = "txtMacierzyński3"
        Me.txtMacierzyński3.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński3.TabIndex = 2
        Me.txtMacierzyński3.Text = "0"
        Me.txtMacierzyński3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label31
        Me.Label31.Location = New System.Drawing.Point(291, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 16)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "A"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'chbMiesiąc3
        Me.chbMiesiąc3.AutoSize = True
        Me.chbMiesiąc3.Location = New System.Drawing.Point(39, 12)
        Me.chbMiesiąc3.Name = "chbMiesiąc3"
        Me.chbMiesiąc3.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc3.TabIndex = 12
        Me.chbMiesiąc3.UseVisualStyleBackColor = True
        'Label15
        Me.Label15.Location = New System.Drawing.Point(7, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "3"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtNieusprawiedliwiona3
        Me.txtNieusprawiedliwiona3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona3.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona3.MaxLength = 2
        Me.txtNieusprawiedliwiona3.Name = "txtNieusprawiedliwiona3"
        Me.txtNieusprawiedliwiona3.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona3.TabIndex = 5
        Me.txtNieusprawiedliwiona3.Text = "0"
        Me.txtNieusprawiedliwiona3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtChoroba3
        Me.txtChoroba3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba3.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba3.MaxLength = 2
        Me.txtChoroba3.Name = "txtChoroba3"
        Me.txtChoroba3.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba3.TabIndex = 1
        Me.txtChoroba3.Text = "0"
        Me.txtChoroba3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMiałPrzepracowaćMiesiąc3
        Me.txtMiałPrzepracowaćMiesiąc3.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc3.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc3.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc3.Name = "txtMiałPrzepracowaćMiesiąc3"
        Me.txtMiałPrzepracowaćMiesiąc3.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc3.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtPrzepracowałMiesiąc3
        Me.txtPrzepracowałMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc3.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc3.MaxLength = 2
        Me.txtPrzepracowałMiesiąc3.Name = "txtPrzepracowałMiesiąc3"
        Me.txtPrzepracowałMiesiąc3.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc3.TabIndex = 0
        Me.txtPrzepracowałMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblMiesiąc3
        Me.lblMiesiąc3.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc3.Name = "lblMiesiąc3"
        Me.lblMiesiąc3.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc3.TabIndex = 0
        Me.lblMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox8
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.chbUrlop2)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.txtBezpłatny2)
        Me.GroupBox8.Controls.Add(Me.txtOpieka2)
        Me.GroupBox8.Controls.Add(Me.txtMacierzyński2)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.chbMiesiąc2)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.txtNieusprawiedliwiona2)
        Me.GroupBox8.Controls.Add(Me.txtChoroba2)
        Me.GroupBox8.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc2)
        Me.GroupBox8.Controls.Add(Me.txtPrzepracowałMiesiąc2)
        Me.GroupBox8.Controls.Add(Me.lblMiesiąc2)
        Me.GroupBox8.Location = New System.Drawing.Point(5, 136)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.Size = New System.Drawing.Size(672, 32)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        'chbUrlop2
        Me.chbUrlop2.AutoSize = True
        Me.chbUrlop2.Location = New System.Drawing.Point(635, 13)
        Me.chbUrlop2.Name = "chbUrlop2"
        Me.chbUrlop2.Size = New System.Drawing.Size(15, 14)
        Me.chbUrlop2.TabIndex = 29
        Me.chbUrlop2.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.Location = New System.Drawing.Point(559, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 16)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "E"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label12
        Me.Label12.Location = New System.Drawing.Point(492, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 16)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "D"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label16
        Me.Label16.Location = New System.Drawing.Point(425, 13)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "C"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label17
        Me.Label17.Location = New System.Drawing.Point(358, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 16)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "B"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtBezpłatny2
        Me.txtBezpłatny2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBezpłatny2.Location = New System.Drawing.Point(513, 9)
        Me.txtBezpłatny2.MaxLength = 2
        Me.txtBezpłatny2.Name = "txtBezpłatny2"
        Me.txtBezpłatny2.Size = New System.Drawing.Size(30, 20)
        Me.txtBezpłatny2.TabIndex = 4
        Me.txtBezpłatny2.Text = "0"
        Me.txtBezpłatny2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtOpieka2
        Me.txtOpieka2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpieka2.Location = New System.Drawing.Point(446, 9)
        Me.txtOpieka2.MaxLength = 2
        Me.txtOpieka2.Name = "txtOpieka2"
        Me.txtOpieka2.Size = New System.Drawing.Size(30, 20)
        Me.txtOpieka2.TabIndex = 3
        Me.txtOpieka2.Text = "0"
        Me.txtOpieka2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMacierzyński2
        Me.txtMacierzyński2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMacierzyński2.Location = New System.Drawing.Point(379, 9)
        Me.txtMacierzyński2.MaxLength = 2
        Me.txtMacierzyński2.Name = "txtMacierzyński2"
        Me.txtMacierzyński2.Size = New System.Drawing.Size(30, 20)
        Me.txtMacierzyński2.TabIndex = 2
        Me.txtMacierzyński2.Text = "0"
        Me.txtMacierzyński2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label21
        Me.Label21.Location = New System.Drawing.Point(291, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 16)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "A"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'chbMiesiąc2
        Me.chbMiesiąc2.AutoSize = True
        Me.chbMiesiąc2.Location = New System.Drawing.Point(39, 11)
        Me.chbMiesiąc2.Name = "chbMiesiąc2"
        Me.chbMiesiąc2.Size = New System.Drawing.Size(15, 14)
        Me.chbMiesiąc2.TabIndex = 12
        Me.chbMiesiąc2.UseVisualStyleBackColor = True
        'Label10
        Me.Label10.Location = New System.Drawing.Point(7, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtNieusprawiedliwiona2
        Me.txtNieusprawiedliwiona2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNieusprawiedliwiona2.Location = New System.Drawing.Point(580, 9)
        Me.txtNieusprawiedliwiona2.MaxLength = 2
        Me.txtNieusprawiedliwiona2.Name = "txtNieusprawiedliwiona2"
        Me.txtNieusprawiedliwiona2.Size = New System.Drawing.Size(30, 20)
        Me.txtNieusprawiedliwiona2.TabIndex = 5
        Me.txtNieusprawiedliwiona2.Text = "0"
        Me.txtNieusprawiedliwiona2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtChoroba2
        Me.txtChoroba2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtChoroba2.Location = New System.Drawing.Point(312, 9)
        Me.txtChoroba2.MaxLength = 2
        Me.txtChoroba2.Name = "txtChoroba2"
        Me.txtChoroba2.Size = New System.Drawing.Size(30, 20)
        Me.txtChoroba2.TabIndex = 1
        Me.txtChoroba2.Text = "0"
        Me.txtChoroba2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtMiałPrzepracowaćMiesiąc2
        Me.txtMiałPrzepracowaćMiesiąc2.Enabled = False
        Me.txtMiałPrzepracowaćMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćMiesiąc2.Location = New System.Drawing.Point(244, 9)
        Me.txtMiałPrzepracowaćMiesiąc2.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc2.Name = "txtMiałPrzepracowaćMiesiąc2"
        Me.txtMiałPrzepracowaćMiesiąc2.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćMiesiąc2.TabIndex = 5
        Me.txtMiałPrzepracowaćMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtPrzepracowałMiesiąc2
        Me.txtPrzepracowałMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracowałMiesiąc2.Location = New System.Drawing.Point(179, 9)
        Me.txtPrzepracowałMiesiąc2.MaxLength = 2
        Me.txtPrzepracowałMiesiąc2.Name = "txtPrzepracowałMiesiąc2"
        Me.txtPrzepracowałMiesiąc2.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracowałMiesiąc2.TabIndex = 0
        Me.txtPrzepracowałMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblMiesiąc2
        Me.lblMiesiąc2.Location = New System.Drawing.Point(61, 9)
        Me.lblMiesiąc2.Name = "lblMiesiąc2"
        Me.lblMiesiąc2.Size = New System.Drawing.Size(96, 16)
        Me.lblMiesiąc2.TabIndex = 0
        Me.lblMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'btnNowozatrudniony
        Me.btnNowozatrudniony.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnNowozatrudniony.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnNowozatrudniony.Location = New System.Drawing.Point(448, 613)
        Me.btnNowozatrudniony.Name = "btnNowozatrudniony"
        Me.btnNowozatrudniony.Size = New System.Drawing.Size(247, 33)
        Me.btnNowozatrudniony.TabIndex = 111
        Me.btnNowozatrudniony.Text = "Pracownik nowo zatrudniony"
        Me.btnNowozatrudniony.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.btnWypełnijKwoty)
        Me.GroupBox2.Controls.Add(Me.btnPrzepisz)
        Me.GroupBox2.Controls.Add(Me.lblSumaStałeZasiłki)
        Me.GroupBox2.Controls.Add(Me.lblSumaStałeWynagrodzenia)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc12)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc11)
        Me.GroupBox2.Controls.Add(Me.btnSkładnikiZmienne)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc10)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc9)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc8)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc7)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc6)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc5)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc4)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc3)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc2)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc1)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(701, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 612)
        Me.GroupBox2.TabIndex = 103
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Składniki stałe"
        'btnWypełnijKwoty
        Me.btnWypełnijKwoty.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWypełnijKwoty.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWypełnijKwoty.Location = New System.Drawing.Point(33, 65)
        Me.btnWypełnijKwoty.Name = "btnWypełnijKwoty"
        Me.btnWypełnijKwoty.Size = New System.Drawing.Size(58, 33)
        Me.btnWypełnijKwoty.TabIndex = 113
        Me.btnWypełnijKwoty.Text = "Wypełnij"
        Me.btnWypełnijKwoty.UseVisualStyleBackColor = True
        'btnPrzepisz
        Me.btnPrzepisz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepisz.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepisz.Location = New System.Drawing.Point(101, 65)
        Me.btnPrzepisz.Name = "btnPrzepisz"
        Me.btnPrzepisz.Size = New System.Drawing.Size(58, 33)
        Me.btnPrzepisz.TabIndex = 112
        Me.btnPrzepisz.Text = "Przepisz"
        Me.btnPrzepisz.UseVisualStyleBackColor = True
        'lblSumaStałeZasiłki
        Me.lblSumaStałeZasiłki.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaStałeZasiłki.Location = New System.Drawing.Point(155, 538)
        Me.lblSumaStałeZasiłki.Name = "lblSumaStałeZasiłki"
        Me.lblSumaStałeZasiłki.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaStałeZasiłki.TabIndex = 24
        Me.lblSumaStałeZasiłki.Text = "0,00"
        Me.lblSumaStałeZasiłki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblSumaStałeWynagrodzenia
        Me.lblSumaStałeWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaStałeWynagrodzenia.Location = New System.Drawing.Point(20, 538)
        Me.lblSumaStałeWynagrodzenia.Name = "lblSumaStałeWynagrodzenia"
        Me.lblSumaStałeWynagrodzenia.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaStałeWynagrodzenia.TabIndex = 23
        Me.lblSumaStałeWynagrodzenia.Text = "0,00"
        Me.lblSumaStałeWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'grbStałeMiesiąc12
        Me.grbStałeMiesiąc12.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc12.Controls.Add(Me.txtStałeZasiłekMiesiąc12)
        Me.grbStałeMiesiąc12.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc12)
        Me.grbStałeMiesiąc12.Location = New System.Drawing.Point(4, 496)
        Me.grbStałeMiesiąc12.Name = "grbStałeMiesiąc12"
        Me.grbStałeMiesiąc12.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc12.TabIndex = 17
        Me.grbStałeMiesiąc12.TabStop = False
        'txtStałeZasiłekMiesiąc12
        Me.txtStałeZasiłekMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc12.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc12.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc12.Name = "txtStałeZasiłekMiesiąc12"
        Me.txtStałeZasiłekMiesiąc12.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc12.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtStałeWynagrodzenieMiesiąc12
        Me.txtStałeWynagrodzenieMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc12.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc12.MaxLength = 8
        Me.txtStałeWynagrodzenieMiesiąc12.Name = "txtStałeWynagrodzenieMiesiąc12"
        Me.txtStałeWynagrodzenieMiesiąc12.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeWynagrodzenieMiesiąc12.TabIndex = 7
        Me.txtStałeWynagrodzenieMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'grbStałeMiesiąc11
        Me.grbStałeMiesiąc11.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc11.Controls.Add(Me.txtStałeZasiłekMiesiąc11)
        Me.grbStałeMiesiąc11.Controls.Add(Me.txtStałeWynagrodzenieMiesiąc11)
        Me.grbStałeMiesiąc11.Location = New System.Drawing.Point(4, 460)
        Me.grbStałeMiesiąc11.Name = "grbStałeMiesiąc11"
        Me.grbStałeMiesiąc11.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc11.TabIndex = 16
        Me.grbStałeMiesiąc11.TabStop = False
        'txtStałeZasiłekMiesiąc11
        Me.txtStałeZasiłekMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeZasiłekMiesiąc11.Location = New System.Drawing.Point(164, 9)
        Me.txtStałeZasiłekMiesiąc11.MaxLength = 8
        Me.txtStałeZasiłekMiesiąc11.Name = "txtStałeZasiłekMiesiąc11"
        Me.txtStałeZasiłekMiesiąc11.Size = New System.Drawing.Size(58, 20)
        Me.txtStałeZasiłekMiesiąc11.TabIndex = 14
        Me.txtStałeZasiłekMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtStałeWynagrodzenieMiesiąc11
        Me.txtStałeWynagrodzenieMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStałeWynagrodzenieMiesiąc11.Location = New System.Drawing.Point(29, 9)
        Me.txtStałeWynagrodzenieMiesiąc11.MaxLength = 8
    End Sub
End Class
