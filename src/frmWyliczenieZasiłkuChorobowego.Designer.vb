<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWyliczenieZasiłkuChorobowego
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblZasiłekPoZmniejszeniu = New System.Windows.Forms.Label()
        Me.lblWartośćZmniejszenia = New System.Windows.Forms.Label()
        Me.lblIlośćDniOpóźnienia = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblZasiłek100 = New System.Windows.Forms.Label()
        Me.lblDni100 = New System.Windows.Forms.Label()
        Me.lblDzienna100 = New System.Windows.Forms.Label()
        Me.lblProcentPodstawy100 = New System.Windows.Forms.Label()
        Me.lblZasiłekChorobowy = New System.Windows.Forms.Label()
        Me.lblPodstawaZasiłku = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblZasiłek80 = New System.Windows.Forms.Label()
        Me.lblDni80 = New System.Windows.Forms.Label()
        Me.lblDzienna80 = New System.Windows.Forms.Label()
        Me.lblProcentPodstawy80 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblZasiłek70 = New System.Windows.Forms.Label()
        Me.lblDni70 = New System.Windows.Forms.Label()
        Me.lblDzienna70 = New System.Windows.Forms.Label()
        Me.lblProcentPodstawy70 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblZasiłekPoZmniejszeniu)
        Me.GroupBox1.Controls.Add(Me.lblWartośćZmniejszenia)
        Me.GroupBox1.Controls.Add(Me.lblIlośćDniOpóźnienia)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.lblZasiłekChorobowy)
        Me.GroupBox1.Controls.Add(Me.lblPodstawaZasiłku)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(663, 458)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        '
        'lblZasiłekPoZmniejszeniu
        '
        Me.lblZasiłekPoZmniejszeniu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZasiłekPoZmniejszeniu.Location = New System.Drawing.Point(534, 416)
        Me.lblZasiłekPoZmniejszeniu.Name = "lblZasiłekPoZmniejszeniu"
        Me.lblZasiłekPoZmniejszeniu.Size = New System.Drawing.Size(82, 25)
        Me.lblZasiłekPoZmniejszeniu.TabIndex = 19
        Me.lblZasiłekPoZmniejszeniu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartośćZmniejszenia
        '
        Me.lblWartośćZmniejszenia.Location = New System.Drawing.Point(534, 372)
        Me.lblWartośćZmniejszenia.Name = "lblWartośćZmniejszenia"
        Me.lblWartośćZmniejszenia.Size = New System.Drawing.Size(82, 25)
        Me.lblWartośćZmniejszenia.TabIndex = 18
        Me.lblWartośćZmniejszenia.Text = "0,00"
        Me.lblWartośćZmniejszenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDniOpóźnienia
        '
        Me.lblIlośćDniOpóźnienia.Location = New System.Drawing.Point(534, 338)
        Me.lblIlośćDniOpóźnienia.Name = "lblIlośćDniOpóźnienia"
        Me.lblIlośćDniOpóźnienia.Size = New System.Drawing.Size(82, 25)
        Me.lblIlośćDniOpóźnienia.TabIndex = 17
        Me.lblIlośćDniOpóźnienia.Text = "0"
        Me.lblIlośćDniOpóźnienia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(21, 414)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(251, 29)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Zasiłek chorobowy po zmniejszeniu"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(21, 370)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(251, 29)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Wartość zmniejszenia zasiłku z tytułu opóźnienia"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(21, 336)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(251, 29)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Ilość dni opóźnienia dostarczenia zwolnienia"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblZasiłek100)
        Me.GroupBox4.Controls.Add(Me.lblDni100)
        Me.GroupBox4.Controls.Add(Me.lblDzienna100)
        Me.GroupBox4.Controls.Add(Me.lblProcentPodstawy100)
        Me.GroupBox4.Location = New System.Drawing.Point(515, 77)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(121, 196)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "100%"
        '
        'lblZasiłek100
        '
        Me.lblZasiłek100.Location = New System.Drawing.Point(19, 155)
        Me.lblZasiłek100.Name = "lblZasiłek100"
        Me.lblZasiłek100.Size = New System.Drawing.Size(82, 25)
        Me.lblZasiłek100.TabIndex = 16
        Me.lblZasiłek100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDni100
        '
        Me.lblDni100.Location = New System.Drawing.Point(19, 112)
        Me.lblDni100.Name = "lblDni100"
        Me.lblDni100.Size = New System.Drawing.Size(82, 25)
        Me.lblDni100.TabIndex = 15
        Me.lblDni100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDzienna100
        '
        Me.lblDzienna100.Location = New System.Drawing.Point(19, 69)
        Me.lblDzienna100.Name = "lblDzienna100"
        Me.lblDzienna100.Size = New System.Drawing.Size(82, 25)
        Me.lblDzienna100.TabIndex = 14
        Me.lblDzienna100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcentPodstawy100
        '
        Me.lblProcentPodstawy100.Location = New System.Drawing.Point(19, 26)
        Me.lblProcentPodstawy100.Name = "lblProcentPodstawy100"
        Me.lblProcentPodstawy100.Size = New System.Drawing.Size(82, 25)
        Me.lblProcentPodstawy100.TabIndex = 13
        Me.lblProcentPodstawy100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZasiłekChorobowy
        '
        Me.lblZasiłekChorobowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZasiłekChorobowy.Location = New System.Drawing.Point(534, 297)
        Me.lblZasiłekChorobowy.Name = "lblZasiłekChorobowy"
        Me.lblZasiłekChorobowy.Size = New System.Drawing.Size(82, 25)
        Me.lblZasiłekChorobowy.TabIndex = 11
        Me.lblZasiłekChorobowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZasiłku
        '
        Me.lblPodstawaZasiłku.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZasiłku.Location = New System.Drawing.Point(534, 34)
        Me.lblPodstawaZasiłku.Name = "lblPodstawaZasiłku"
        Me.lblPodstawaZasiłku.Size = New System.Drawing.Size(82, 25)
        Me.lblPodstawaZasiłku.TabIndex = 8
        Me.lblPodstawaZasiłku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblZasiłek80)
        Me.GroupBox3.Controls.Add(Me.lblDni80)
        Me.GroupBox3.Controls.Add(Me.lblDzienna80)
        Me.GroupBox3.Controls.Add(Me.lblProcentPodstawy80)
        Me.GroupBox3.Location = New System.Drawing.Point(397, 77)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(121, 196)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "80%"
        '
        'lblZasiłek80
        '
        Me.lblZasiłek80.Location = New System.Drawing.Point(19, 155)
        Me.lblZasiłek80.Name = "lblZasiłek80"
        Me.lblZasiłek80.Size = New System.Drawing.Size(82, 25)
        Me.lblZasiłek80.TabIndex = 16
        Me.lblZasiłek80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDni80
        '
        Me.lblDni80.Location = New System.Drawing.Point(19, 112)
        Me.lblDni80.Name = "lblDni80"
        Me.lblDni80.Size = New System.Drawing.Size(82, 25)
        Me.lblDni80.TabIndex = 15
        Me.lblDni80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDzienna80
        '
        Me.lblDzienna80.Location = New System.Drawing.Point(19, 69)
        Me.lblDzienna80.Name = "lblDzienna80"
        Me.lblDzienna80.Size = New System.Drawing.Size(82, 25)
        Me.lblDzienna80.TabIndex = 14
        Me.lblDzienna80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcentPodstawy80
        '
        Me.lblProcentPodstawy80.Location = New System.Drawing.Point(19, 26)
        Me.lblProcentPodstawy80.Name = "lblProcentPodstawy80"
        Me.lblProcentPodstawy80.Size = New System.Drawing.Size(82, 25)
        Me.lblProcentPodstawy80.TabIndex = 13
        Me.lblProcentPodstawy80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblZasiłek70)
        Me.GroupBox2.Controls.Add(Me.lblDni70)
        Me.GroupBox2.Controls.Add(Me.lblDzienna70)
        Me.GroupBox2.Controls.Add(Me.lblProcentPodstawy70)
        Me.GroupBox2.Location = New System.Drawing.Point(278, 77)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(121, 196)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "70%"
        '
        'lblZasiłek70
        '
        Me.lblZasiłek70.Location = New System.Drawing.Point(21, 155)
        Me.lblZasiłek70.Name = "lblZasiłek70"
        Me.lblZasiłek70.Size = New System.Drawing.Size(82, 25)
        Me.lblZasiłek70.TabIndex = 12
        Me.lblZasiłek70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDni70
        '
        Me.lblDni70.Location = New System.Drawing.Point(21, 112)
        Me.lblDni70.Name = "lblDni70"
        Me.lblDni70.Size = New System.Drawing.Size(82, 25)
        Me.lblDni70.TabIndex = 11
        Me.lblDni70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDzienna70
        '
        Me.lblDzienna70.Location = New System.Drawing.Point(21, 69)
        Me.lblDzienna70.Name = "lblDzienna70"
        Me.lblDzienna70.Size = New System.Drawing.Size(82, 25)
        Me.lblDzienna70.TabIndex = 10
        Me.lblDzienna70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcentPodstawy70
        '
        Me.lblProcentPodstawy70.Location = New System.Drawing.Point(21, 26)
        Me.lblProcentPodstawy70.Name = "lblProcentPodstawy70"
        Me.lblProcentPodstawy70.Size = New System.Drawing.Size(82, 25)
        Me.lblProcentPodstawy70.TabIndex = 9
        Me.lblProcentPodstawy70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(251, 29)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Zasiłek chorobowy razem"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(21, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(251, 29)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Zasiłek chorobowy"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(21, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(251, 29)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Ilość dni choroby"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(21, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(251, 29)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Dzienna podstawa zasiłku chorobowego"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(21, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Procent podstawy zasiłku chorobowego"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Podstawa zasiłku chorobowego"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(105, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(480, 28)
        Me.Label53.TabIndex = 106
        Me.Label53.Text = "Wyliczenie zasiłku chorobowego"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnZakończ
        '
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BtnZakończ.Location = New System.Drawing.Point(14, 535)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(141, 33)
        Me.BtnZakończ.TabIndex = 105
        Me.BtnZakończ.Text = "Zamknij"
        Me.BtnZakończ.UseVisualStyleBackColor = True
        '
        'frmWyliczenieZasiłkuChorobowego
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(690, 581)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.BtnZakończ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWyliczenieZasiłkuChorobowego"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyliczenie Zasiłku Chorobowego"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZasiłek100 As System.Windows.Forms.Label
    Friend WithEvents lblDni100 As System.Windows.Forms.Label
    Friend WithEvents lblDzienna100 As System.Windows.Forms.Label
    Friend WithEvents lblProcentPodstawy100 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłekChorobowy As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZasiłku As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZasiłek80 As System.Windows.Forms.Label
    Friend WithEvents lblDni80 As System.Windows.Forms.Label
    Friend WithEvents lblDzienna80 As System.Windows.Forms.Label
    Friend WithEvents lblProcentPodstawy80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZasiłek70 As System.Windows.Forms.Label
    Friend WithEvents lblDni70 As System.Windows.Forms.Label
    Friend WithEvents lblDzienna70 As System.Windows.Forms.Label
    Friend WithEvents lblProcentPodstawy70 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents BtnZakończ As System.Windows.Forms.Button
    Friend WithEvents lblZasiłekPoZmniejszeniu As System.Windows.Forms.Label
    Friend WithEvents lblWartośćZmniejszenia As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDniOpóźnienia As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
