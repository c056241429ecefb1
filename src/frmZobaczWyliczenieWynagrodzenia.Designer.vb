<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZobaczWyliczenieWynagrodzenia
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
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblWynagrodzenieChorobowe = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenia = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblWynagrodzenie100 = New System.Windows.Forms.Label()
        Me.lblDni100 = New System.Windows.Forms.Label()
        Me.lblDzienna100 = New System.Windows.Forms.Label()
        Me.lblProcentPodstawy100 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblWynagrodzenie80 = New System.Windows.Forms.Label()
        Me.lblDni80 = New System.Windows.Forms.Label()
        Me.lblDzienna80 = New System.Windows.Forms.Label()
        Me.lblProcentPodstaw80 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnZakończ
        '
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BtnZakończ.Location = New System.Drawing.Point(14, 423)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(141, 33)
        Me.BtnZakończ.TabIndex = 50
        Me.BtnZakończ.Text = "Zamknij"
        Me.BtnZakończ.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(59, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(480, 28)
        Me.Label53.TabIndex = 103
        Me.Label53.Text = "Wyliczenie wynagrodzenia chorobowego"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblWynagrodzenieChorobowe)
        Me.GroupBox1.Controls.Add(Me.lblPodstawaWynagrodzenia)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(571, 350)
        Me.GroupBox1.TabIndex = 104
        Me.GroupBox1.TabStop = False
        '
        'lblWynagrodzenieChorobowe
        '
        Me.lblWynagrodzenieChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieChorobowe.Location = New System.Drawing.Point(450, 297)
        Me.lblWynagrodzenieChorobowe.Name = "lblWynagrodzenieChorobowe"
        Me.lblWynagrodzenieChorobowe.Size = New System.Drawing.Size(82, 25)
        Me.lblWynagrodzenieChorobowe.TabIndex = 11
        Me.lblWynagrodzenieChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenia
        '
        Me.lblPodstawaWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWynagrodzenia.Location = New System.Drawing.Point(450, 34)
        Me.lblPodstawaWynagrodzenia.Name = "lblPodstawaWynagrodzenia"
        Me.lblPodstawaWynagrodzenia.Size = New System.Drawing.Size(82, 25)
        Me.lblPodstawaWynagrodzenia.TabIndex = 8
        Me.lblPodstawaWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblWynagrodzenie100)
        Me.GroupBox3.Controls.Add(Me.lblDni100)
        Me.GroupBox3.Controls.Add(Me.lblDzienna100)
        Me.GroupBox3.Controls.Add(Me.lblProcentPodstawy100)
        Me.GroupBox3.Location = New System.Drawing.Point(431, 77)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(121, 196)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "100%"
        '
        'lblWynagrodzenie100
        '
        Me.lblWynagrodzenie100.Location = New System.Drawing.Point(19, 155)
        Me.lblWynagrodzenie100.Name = "lblWynagrodzenie100"
        Me.lblWynagrodzenie100.Size = New System.Drawing.Size(82, 25)
        Me.lblWynagrodzenie100.TabIndex = 16
        Me.lblWynagrodzenie100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzenie80)
        Me.GroupBox2.Controls.Add(Me.lblDni80)
        Me.GroupBox2.Controls.Add(Me.lblDzienna80)
        Me.GroupBox2.Controls.Add(Me.lblProcentPodstaw80)
        Me.GroupBox2.Location = New System.Drawing.Point(312, 77)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(121, 196)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "80%"
        '
        'lblWynagrodzenie80
        '
        Me.lblWynagrodzenie80.Location = New System.Drawing.Point(21, 155)
        Me.lblWynagrodzenie80.Name = "lblWynagrodzenie80"
        Me.lblWynagrodzenie80.Size = New System.Drawing.Size(82, 25)
        Me.lblWynagrodzenie80.TabIndex = 12
        Me.lblWynagrodzenie80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDni80
        '
        Me.lblDni80.Location = New System.Drawing.Point(21, 112)
        Me.lblDni80.Name = "lblDni80"
        Me.lblDni80.Size = New System.Drawing.Size(82, 25)
        Me.lblDni80.TabIndex = 11
        Me.lblDni80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDzienna80
        '
        Me.lblDzienna80.Location = New System.Drawing.Point(21, 69)
        Me.lblDzienna80.Name = "lblDzienna80"
        Me.lblDzienna80.Size = New System.Drawing.Size(82, 25)
        Me.lblDzienna80.TabIndex = 10
        Me.lblDzienna80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcentPodstaw80
        '
        Me.lblProcentPodstaw80.Location = New System.Drawing.Point(21, 26)
        Me.lblProcentPodstaw80.Name = "lblProcentPodstaw80"
        Me.lblProcentPodstaw80.Size = New System.Drawing.Size(82, 25)
        Me.lblProcentPodstaw80.TabIndex = 9
        Me.lblProcentPodstaw80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(251, 29)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Wynagrodzenie chorobowe razem"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(46, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(251, 29)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Wynagrodzenie chorobowe"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(46, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(251, 29)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Ilość dni choroby"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(46, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(251, 29)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Dzienna podstawa wynagrodzenia chorobowego"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(46, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Procent podstawy wynagrodzenia chorobowego"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Podstawa wynagrodzenia chorobowego"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmZobaczWyliczenieWynagrodzenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(598, 472)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.BtnZakończ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZobaczWyliczenieWynagrodzenia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyliczenie wynagrodzenia chorobowego"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnZakończ As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaWynagrodzenia As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDzienna80 As System.Windows.Forms.Label
    Friend WithEvents lblProcentPodstaw80 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenieChorobowe As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenie100 As System.Windows.Forms.Label
    Friend WithEvents lblDni100 As System.Windows.Forms.Label
    Friend WithEvents lblDzienna100 As System.Windows.Forms.Label
    Friend WithEvents lblProcentPodstawy100 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenie80 As System.Windows.Forms.Label
    Friend WithEvents lblDni80 As System.Windows.Forms.Label
End Class
