<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZmianaDniPracyKwartału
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
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtMiałPrzepracowaćMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.txtMiałPrzepracowaćMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.lblMiesiąc4 = New System.Windows.Forms.Label()
        Me.lblMiesiąc3 = New System.Windows.Forms.Label()
        Me.lblMiesiąc2 = New System.Windows.Forms.Label()
        Me.lblMiesiąc1 = New System.Windows.Forms.Label()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj.ForeColor = System.Drawing.SystemColors.InfoText
        Me.btnAnuluj.Location = New System.Drawing.Point(259, 307)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(141, 33)
        Me.btnAnuluj.TabIndex = 119
        Me.btnAnuluj.Text = "Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 41)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Wprowadź nowe, własne ilości dni pracy przypadających dla kwartałów wchodzących d" & _
    "o podstawy wyliczenia świadczeń chorobowych."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(47, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(353, 28)
        Me.Label53.TabIndex = 117
        Me.Label53.Text = "Zmiana domyślnych dni pracy"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc4)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc3)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc2)
        Me.GroupBox1.Controls.Add(Me.txtMiałPrzepracowaćMiesiąc1)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc4)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc3)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc2)
        Me.GroupBox1.Controls.Add(Me.lblMiesiąc1)
        Me.GroupBox1.Location = New System.Drawing.Point(94, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 156)
        Me.GroupBox1.TabIndex = 116
        Me.GroupBox1.TabStop = False
        '
        'txtMiałPrzepracowaćMiesiąc4
        '
        Me.txtMiałPrzepracowaćMiesiąc4.Location = New System.Drawing.Point(161, 111)
        Me.txtMiałPrzepracowaćMiesiąc4.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc4.Name = "txtMiałPrzepracowaćMiesiąc4"
        Me.txtMiałPrzepracowaćMiesiąc4.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc4.TabIndex = 15
        Me.txtMiałPrzepracowaćMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc3
        '
        Me.txtMiałPrzepracowaćMiesiąc3.Location = New System.Drawing.Point(161, 84)
        Me.txtMiałPrzepracowaćMiesiąc3.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc3.Name = "txtMiałPrzepracowaćMiesiąc3"
        Me.txtMiałPrzepracowaćMiesiąc3.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc3.TabIndex = 14
        Me.txtMiałPrzepracowaćMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc2
        '
        Me.txtMiałPrzepracowaćMiesiąc2.Location = New System.Drawing.Point(161, 57)
        Me.txtMiałPrzepracowaćMiesiąc2.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc2.Name = "txtMiałPrzepracowaćMiesiąc2"
        Me.txtMiałPrzepracowaćMiesiąc2.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc2.TabIndex = 13
        Me.txtMiałPrzepracowaćMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMiałPrzepracowaćMiesiąc1
        '
        Me.txtMiałPrzepracowaćMiesiąc1.Location = New System.Drawing.Point(161, 30)
        Me.txtMiałPrzepracowaćMiesiąc1.MaxLength = 2
        Me.txtMiałPrzepracowaćMiesiąc1.Name = "txtMiałPrzepracowaćMiesiąc1"
        Me.txtMiałPrzepracowaćMiesiąc1.Size = New System.Drawing.Size(50, 20)
        Me.txtMiałPrzepracowaćMiesiąc1.TabIndex = 12
        Me.txtMiałPrzepracowaćMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(51, 307)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 115
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'frmZmianaDniPracyKwartału
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(447, 370)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmZmianaDniPracyKwartału"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zmiana ilości dni pracy w kwartale"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMiałPrzepracowaćMiesiąc1 As System.Windows.Forms.TextBox
    Friend WithEvents lblMiesiąc4 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc3 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc2 As System.Windows.Forms.Label
    Friend WithEvents lblMiesiąc1 As System.Windows.Forms.Label
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
End Class
