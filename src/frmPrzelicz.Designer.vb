<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrzelicz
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
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtIlośćMiesięcy = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblSkładnikPrzeliczony = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSkładnikWprowadzony = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDniDoKońcaKwartału = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDniKwartału = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj.ForeColor = System.Drawing.SystemColors.MenuText
        Me.btnAnuluj.Location = New System.Drawing.Point(365, 332)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(141, 33)
        Me.btnAnuluj.TabIndex = 80
        Me.btnAnuluj.Text = "Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(19, 332)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 79
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(30, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(464, 38)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "Przeliczenie wartości składnika kwartalnego"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtIlośćMiesięcy)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.txtDniDoKońcaKwartału)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDniKwartału)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(487, 240)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dane:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(53, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(258, 23)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Ilość miesięcy przeliczeniowych:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIlośćMiesięcy
        '
        Me.txtIlośćMiesięcy.Enabled = False
        Me.txtIlośćMiesięcy.Location = New System.Drawing.Point(387, 18)
        Me.txtIlośćMiesięcy.MaxLength = 8
        Me.txtIlośćMiesięcy.Name = "txtIlośćMiesięcy"
        Me.txtIlośćMiesięcy.Size = New System.Drawing.Size(46, 20)
        Me.txtIlośćMiesięcy.TabIndex = 80
        Me.txtIlośćMiesięcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.lblSkładnikPrzeliczony)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblSkładnikWprowadzony)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(487, 94)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        '
        'lblSkładnikPrzeliczony
        '
        Me.lblSkładnikPrzeliczony.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkładnikPrzeliczony.Location = New System.Drawing.Point(333, 54)
        Me.lblSkładnikPrzeliczony.Name = "lblSkładnikPrzeliczony"
        Me.lblSkładnikPrzeliczony.Size = New System.Drawing.Size(100, 23)
        Me.lblSkładnikPrzeliczony.TabIndex = 80
        Me.lblSkładnikPrzeliczony.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(53, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(258, 23)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "Składnik kwartalny po przeliczeniu:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSkładnikWprowadzony
        '
        Me.lblSkładnikWprowadzony.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkładnikWprowadzony.Location = New System.Drawing.Point(333, 21)
        Me.lblSkładnikWprowadzony.Name = "lblSkładnikWprowadzony"
        Me.lblSkładnikWprowadzony.Size = New System.Drawing.Size(100, 23)
        Me.lblSkładnikWprowadzony.TabIndex = 78
        Me.lblSkładnikWprowadzony.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(53, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(258, 23)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Składnik kwartalny wprowadzony:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDniDoKońcaKwartału
        '
        Me.txtDniDoKońcaKwartału.Enabled = False
        Me.txtDniDoKońcaKwartału.Location = New System.Drawing.Point(387, 65)
        Me.txtDniDoKońcaKwartału.MaxLength = 8
        Me.txtDniDoKońcaKwartału.Name = "txtDniDoKońcaKwartału"
        Me.txtDniDoKońcaKwartału.Size = New System.Drawing.Size(46, 20)
        Me.txtDniDoKońcaKwartału.TabIndex = 1
        Me.txtDniDoKońcaKwartału.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(53, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ilość dni kalendarzowych pełnych miesięcy przeliczeniowych w kwartale:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(215, 31)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Ilość dni kalendarzowych od początku zatrudnienia do końca kwartału:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDniKwartału
        '
        Me.txtDniKwartału.Enabled = False
        Me.txtDniKwartału.Location = New System.Drawing.Point(387, 112)
        Me.txtDniKwartału.MaxLength = 8
        Me.txtDniKwartału.Name = "txtDniKwartału"
        Me.txtDniKwartału.Size = New System.Drawing.Size(46, 20)
        Me.txtDniKwartału.TabIndex = 2
        Me.txtDniKwartału.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmPrzelicz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(525, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPrzelicz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyliczenie wartości składnika kwartalnego"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIlośćMiesięcy As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSkładnikPrzeliczony As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSkładnikWprowadzony As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDniDoKońcaKwartału As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDniKwartału As System.Windows.Forms.TextBox
End Class
