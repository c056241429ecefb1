<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZmianaDniPracy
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
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtMiałPrzepracowaćMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc12 = New System.Windows.Forms.Label()
        Me.lblMiesiąc11 = New System.Windows.Forms.Label()
        Me.lblMiesiąc10 = New System.Windows.Forms.Label()
        Me.lblMiesiąc9 = New System.Windows.Forms.Label()
        Me.lblMiesiąc8 = New System.Windows.Forms.Label()
        Me.lblMiesiąc7 = New System.Windows.Forms.Label()
        Me.lblMiesiąc6 = New System.Windows.Forms.Label()
        Me.lblMiesiąc5 = New System.Windows.Forms.Label()
        Me.lblMiesiąc4 = New System.Windows.Forms.Label()
        Me.lblMiesiąc3 = New System.Windows.Forms.Label()
        Me.lblMiesiąc2 = New System.Windows.Forms.Label()
        Me.lblMiesiąc1 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(23, 482)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 110
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc12)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc11)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc10)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc9)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc8)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc7)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc6)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc5)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc4)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc3)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc2)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc1)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc12)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc11)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc10)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc9)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc8)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc7)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc6)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc5)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc4)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc3)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc2)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc1)
        Me.GroupBox1.Location = New System.Drawing.Point(66, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 371)
        Me.GroupBox1.TabIndex = 111
        Me.GroupBox1.TabStop = False
        '
        'txtMiałPrzepracowaćMiesiąc12
        '
        Me.txtMiałPrzepracowaćMiesiąc12.Location = New System.Drawing.Point(161, 327)
        Me.txtMiałPrzepracowaćMiesiąc12.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc12.Name = "txtMiałPrzepracowaćMiesiąc12"
        Me.txtMiałPrzepracowaćMiesiąc12.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc12.TabIndex = 23
        '
        'txtMiałPrzepracowaćMiesiąc11
        '
        Me.txtMiałPrzepracowaćMiesiąc11.Location = New System.Drawing.Point(161, 300)
        Me.txtMiałPrzepracowaćMiesiąc11.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc11.Name = "txtMiałPrzepracowaćMiesiąc11"
        Me.txtMiałPrzepracowaćMiesiąc11.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc11.TabIndex = 22
        '
        'txtMiałPrzepracowaćMiesiąc10
        '
        Me.txtMiałPrzepracowaćMiesiąc10.Location = New System.Drawing.Point(161, 273)
        Me.txtMiałPrzepracowaćMiesiąc10.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc10.Name = "txtMiałPrzepracowaćMiesiąc10"
        Me.txtMiałPrzepracowaćMiesiąc10.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc10.TabIndex = 21
        '
        'txtMiałPrzepracowaćMiesiąc9
        '
        Me.txtMiałPrzepracowaćMiesiąc9.Location = New System.Drawing.Point(161, 246)
        Me.txtMiałPrzepracowaćMiesiąc9.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc9.Name = "txtMiałPrzepracowaćMiesiąc9"
        Me.txtMiałPrzepracowaćMiesiąc9.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc9.TabIndex = 20
        '
        'txtMiałPrzepracowaćMiesiąc8
        '
        Me.txtMiałPrzepracowaćMiesiąc8.Location = New System.Drawing.Point(161, 219)
        Me.txtMiałPrzepracowaćMiesiąc8.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc8.Name = "txtMiałPrzepracowaćMiesiąc8"
        Me.txtMiałPrzepracowaćMiesiąc8.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc8.TabIndex = 19
        '
        'txtMiałPrzepracowaćMiesiąc7
        '
        Me.txtMiałPrzepracowaćMiesiąc7.Location = New System.Drawing.Point(161, 192)
        Me.txtMiałPrzepracowaćMiesiąc7.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc7.Name = "txtMiałPrzepracowaćMiesiąc7"
        Me.txtMiałPrzepracowaćMiesiąc7.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc7.TabIndex = 18
        '
        'txtMiałPrzepracowaćMiesiąc6
        '
        Me.txtMiałPrzepracowaćMiesiąc6.Location = New System.Drawing.Point(161, 165)
        Me.txtMiałPrzepracowaćMiesiąc6.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc6.Name = "txtMiałPrzepracowaćMiesiąc6"
        Me.txtMiałPrzepracowaćMiesiąc6.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc6.TabIndex = 17
        '
        'txtMiałPrzepracowaćMiesiąc5
        '
        Me.txtMiałPrzepracowaćMiesiąc5.Location = New System.Drawing.Point(161, 138)
        Me.txtMiałPrzepracowaćMiesiąc5.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc5.Name = "txtMiałPrzepracowaćMiesiąc5"
        Me.txtMiałPrzepracowaćMiesiąc5.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc5.TabIndex = 16
        '
        'txtMiałPrzepracowaćMiesiąc4
        '
        Me.txtMiałPrzepracowaćMiesiąc4.Location = New System.Drawing.Point(161, 111)
        Me.txtMiałPrzepracowaćMiesiąc4.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc4.Name = "txtMiałPrzepracowaćMiesiąc4"
        Me.txtMiałPrzepracowaćMiesiąc4.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc4.TabIndex = 15
        '
        'txtMiałPrzepracowaćMiesiąc3
        '
        Me.txtMiałPrzepracowaćMiesiąc3.Location = New System.Drawing.Point(161, 84)
        Me.txtMiałPrzepracowaćMiesiąc3.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc3.Name = "txtMiałPrzepracowaćMiesiąc3"
        Me.txtMiałPrzepracowaćMiesiąc3.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc3.TabIndex = 14
        '
        'txtMiałPrzepracowaćMiesiąc2
        '
        Me.txtMiałPrzepracowaćMiesiąc2.Location = New System.Drawing.Point(161, 57)
        Me.txtMiałPrzepracowaćMiesiąc2.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc2.Name = "txtMiałPrzepracowaćMiesiąc2"
        Me.txtMiałPrzepracowaćMiesiąc2.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc2.TabIndex = 13
        '
        'txtMiałPrzepracowaćMiesiąc1
        '
        Me.txtMiałPrzepracowaćMiesiąc1.Location = New System.Drawing.Point(161, 30)
        Me.txtMiałPrzepracowaćMiesiąc1.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc1.Name = "txtMiałPrzepracowaćMiesiąc1"
        Me.txtMiałPrzepracowaćMiesiąc1.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc1.TabIndex = 12
        '
        'lblMiesiąc12
        '
        Me.lblMiesiąc12.Location = New System.Drawing.Point(47, 327)
        Me.lblMiesiąc12.Name = "lblMiesiąc12"
        Me.lblMiesiąc12.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc12.TabIndex = 11
        Me.lblMiesiąc12.Text = "Label12"
        Me.lblMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc11
        '
        Me.lblMiesiąc11.Location = New System.Drawing.Point(47, 300)
        Me.lblMiesiąc11.Name = "lblMiesiąc11"
        Me.lblMiesiąc11.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc11.TabIndex = 10
        Me.lblMiesiąc11.Text = "Label11"
        Me.lblMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc10
        '
        Me.lblMiesiąc10.Location = New System.Drawing.Point(47, 273)
        Me.lblMiesiąc10.Name = "lblMiesiąc10"
        Me.lblMiesiąc10.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc10.TabIndex = 9
        Me.lblMiesiąc10.Text = "Label10"
        Me.lblMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc9
        '
        Me.lblMiesiąc9.Location = New System.Drawing.Point(47, 246)
        Me.lblMiesiąc9.Name = "lblMiesiąc9"
        Me.lblMiesiąc9.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc9.TabIndex = 8
        Me.lblMiesiąc9.Text = "Label9"
        Me.lblMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc8
        '
        Me.lblMiesiąc8.Location = New System.Drawing.Point(47, 219)
        Me.lblMiesiąc8.Name = "lblMiesiąc8"
        Me.lblMiesiąc8.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc8.TabIndex = 7
        Me.lblMiesiąc8.Text = "Label8"
        Me.lblMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc7
        '
        Me.lblMiesiąc7.Location = New System.Drawing.Point(47, 192)
        Me.lblMiesiąc7.Name = "lblMiesiąc7"
        Me.lblMiesiąc7.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc7.TabIndex = 6
        Me.lblMiesiąc7.Text = "Label7"
        Me.lblMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc6
        '
        Me.lblMiesiąc6.Location = New System.Drawing.Point(47, 165)
        Me.lblMiesiąc6.Name = "lblMiesiąc6"
        Me.lblMiesiąc6.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc6.TabIndex = 5
        Me.lblMiesiąc6.Text = "Label6"
        Me.lblMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc5
        '
        Me.lblMiesiąc5.Location = New System.Drawing.Point(47, 138)
        Me.lblMiesiąc5.Name = "lblMiesiąc5"
        Me.lblMiesiąc5.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc5.TabIndex = 4
        Me.lblMiesiąc5.Text = "Label5"
        Me.lblMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc4
        '
        Me.lblMiesiąc4.Location = New System.Drawing.Point(47, 111)
        Me.lblMiesiąc4.Name = "lblMiesiąc4"
        Me.lblMiesiąc4.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc4.TabIndex = 3
        Me.lblMiesiąc4.Text = "Label4"
        Me.lblMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc3
        '
        Me.lblMiesiąc3.Location = New System.Drawing.Point(47, 84)
        Me.lblMiesiąc3.Name = "lblMiesiąc3"
        Me.lblMiesiąc3.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc3.TabIndex = 2
        Me.lblMiesiąc3.Text = "Label3"
        Me.lblMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc2
        '
        Me.lblMiesiąc2.Location = New System.Drawing.Point(47, 57)
        Me.lblMiesiąc2.Name = "lblMiesiąc2"
        Me.lblMiesiąc2.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc2.TabIndex = 1
        Me.lblMiesiąc2.Text = "Label2"
        Me.lblMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiąc1
        '
        Me.lblMiesiąc1.Location = New System.Drawing.Point(47, 30)
        Me.lblMiesiąc1.Name = "lblMiesiąc1"
        Me.lblMiesiąc1.Size = New System.Drawing.Size(100, 18)
        Me.lblMiesiąc1.TabIndex = 0
        Me.lblMiesiąc1.Text = "Label1"
        Me.lblMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(19, 10)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(353, 28)
        Me.Label53.TabIndex = 112
        Me.Label53.Text = "Zmiana domyślnych dni pracy"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 41)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Wprowadź nowe, własne ilości dni pracy przypadających dla miesięcy wchodzących do " & _
    "podstawy wyliczenia świadczeń chorobowych."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj.ForeColor = System.Drawing.SystemColors.InfoText
        Me.btnAnuluj.Location = New System.Drawing.Point(231, 482)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(141, 33)
        Me.btnAnuluj.TabIndex = 114
        Me.btnAnuluj.Text = "Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'frmZmianaDniPracy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(391, 527)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZmianaDniPracy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zmiana domyślnych dni pracy"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMiesiąc12 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc11 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc10 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc9 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc8 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc7 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc6 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc5 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc1 As System.Windows.Forms.Label
    Friend WithEvents txtMiałPrzepracowaćMiesiąc12 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc11 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc10 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
End Class
