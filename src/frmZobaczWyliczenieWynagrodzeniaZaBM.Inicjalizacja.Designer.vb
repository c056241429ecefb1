Partial Class frmZobaczWyliczenieWynagrodzeniaZaBM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblWynagrodzeniePoPotrąceniach10 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach11 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach9 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach8 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach7 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach6 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach5 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach4 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach3 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach2 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach1 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaOpodatkowania10 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania11 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania9 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania8 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania7 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania6 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania5 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania4 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania3 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania2 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblPotrącenieNiezasiłkowe10 = New System.Windows.Forms.Label()
        Me.lblIlośćGodzinNieobecności = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe11 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe9 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe8 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe7 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe6 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe5 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe4 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe3 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe2 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaZdrowotnych10 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych11 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych9 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych8 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych7 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych6 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych5 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych4 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych3 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych2 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaSpołecznych10 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych11 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych9 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych8 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych7 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych6 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych5 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych4 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych3 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych2 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblPotrącenieZasiłowe10 = New System.Windows.Forms.Label()
        Me.lblIlośćDniChoroby = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe11 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe9 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe8 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe7 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe6 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe5 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe4 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe3 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe2 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblWartość10 = New System.Windows.Forms.Label()
        Me.lblWartość11 = New System.Windows.Forms.Label()
        Me.lblWartość9 = New System.Windows.Forms.Label()
        Me.lblWartość8 = New System.Windows.Forms.Label()
        Me.lblWartość7 = New System.Windows.Forms.Label()
        Me.lblWartość6 = New System.Windows.Forms.Label()
        Me.lblWartość5 = New System.Windows.Forms.Label()
        Me.lblWartość4 = New System.Windows.Forms.Label()
        Me.lblWartość3 = New System.Windows.Forms.Label()
        Me.lblWartość2 = New System.Windows.Forms.Label()
        Me.lblWartość1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(29, 666)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 111
        Me.btnZapiszZamknij.Text = "Zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(29, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1158, 590)
        Me.GroupBox1.TabIndex = 112
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(18, 487)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(399, 31)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "Wynagrodzenie za 31 dzień pracy w 30-dniowym miesiącu:"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach10)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach11)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach9)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach8)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach7)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach6)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach5)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach4)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach3)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach2)
        Me.GroupBox8.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach1)
        Me.GroupBox8.Location = New System.Drawing.Point(744, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox8.TabIndex = 117
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Wartość po potrąceniach"
        '
        'lblWynagrodzeniePoPotrąceniach10
        '
        Me.lblWynagrodzeniePoPotrąceniach10.Location = New System.Drawing.Point(13, 487)
        Me.lblWynagrodzeniePoPotrąceniach10.Name = "lblWynagrodzeniePoPotrąceniach10"
        Me.lblWynagrodzeniePoPotrąceniach10.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach10.TabIndex = 11
        Me.lblWynagrodzeniePoPotrąceniach10.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach11
        '
        Me.lblWynagrodzeniePoPotrąceniach11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzeniePoPotrąceniach11.Location = New System.Drawing.Point(13, 537)
        Me.lblWynagrodzeniePoPotrąceniach11.Name = "lblWynagrodzeniePoPotrąceniach11"
        Me.lblWynagrodzeniePoPotrąceniach11.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach11.TabIndex = 9
        Me.lblWynagrodzeniePoPotrąceniach11.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach9
        '
        Me.lblWynagrodzeniePoPotrąceniach9.Location = New System.Drawing.Point(13, 440)
        Me.lblWynagrodzeniePoPotrąceniach9.Name = "lblWynagrodzeniePoPotrąceniach9"
        Me.lblWynagrodzeniePoPotrąceniach9.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach9.TabIndex = 8
        Me.lblWynagrodzeniePoPotrąceniach9.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach8
        '
        Me.lblWynagrodzeniePoPotrąceniach8.Location = New System.Drawing.Point(13, 395)
        Me.lblWynagrodzeniePoPotrąceniach8.Name = "lblWynagrodzeniePoPotrąceniach8"
        Me.lblWynagrodzeniePoPotrąceniach8.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach8.TabIndex = 7
        Me.lblWynagrodzeniePoPotrąceniach8.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach7
        '
        Me.lblWynagrodzeniePoPotrąceniach7.Location = New System.Drawing.Point(13, 350)
        Me.lblWynagrodzeniePoPotrąceniach7.Name = "lblWynagrodzeniePoPotrąceniach7"
        Me.lblWynagrodzeniePoPotrąceniach7.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach7.TabIndex = 6
        Me.lblWynagrodzeniePoPotrąceniach7.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach6
        '
        Me.lblWynagrodzeniePoPotrąceniach6.Location = New System.Drawing.Point(13, 305)
        Me.lblWynagrodzeniePoPotrąceniach6.Name = "lblWynagrodzeniePoPotrąceniach6"
        Me.lblWynagrodzeniePoPotrąceniach6.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach6.TabIndex = 5
        Me.lblWynagrodzeniePoPotrąceniach6.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach5
        '
        Me.lblWynagrodzeniePoPotrąceniach5.Location = New System.Drawing.Point(13, 260)
        Me.lblWynagrodzeniePoPotrąceniach5.Name = "lblWynagrodzeniePoPotrąceniach5"
        Me.lblWynagrodzeniePoPotrąceniach5.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach5.TabIndex = 4
        Me.lblWynagrodzeniePoPotrąceniach5.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach4
        '
        Me.lblWynagrodzeniePoPotrąceniach4.Location = New System.Drawing.Point(13, 215)
        Me.lblWynagrodzeniePoPotrąceniach4.Name = "lblWynagrodzeniePoPotrąceniach4"
        Me.lblWynagrodzeniePoPotrąceniach4.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach4.TabIndex = 3
        Me.lblWynagrodzeniePoPotrąceniach4.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach3
        '
        Me.lblWynagrodzeniePoPotrąceniach3.Location = New System.Drawing.Point(13, 170)
        Me.lblWynagrodzeniePoPotrąceniach3.Name = "lblWynagrodzeniePoPotrąceniach3"
        Me.lblWynagrodzeniePoPotrąceniach3.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach3.TabIndex = 2
        Me.lblWynagrodzeniePoPotrąceniach3.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach2
        '
        Me.lblWynagrodzeniePoPotrąceniach2.Location = New System.Drawing.Point(13, 125)
        Me.lblWynagrodzeniePoPotrąceniach2.Name = "lblWynagrodzeniePoPotrąceniach2"
        Me.lblWynagrodzeniePoPotrąceniach2.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach2.TabIndex = 1
        Me.lblWynagrodzeniePoPotrąceniach2.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach1
        '
        Me.lblWynagrodzeniePoPotrąceniach1.Location = New System.Drawing.Point(13, 80)
        Me.lblWynagrodzeniePoPotrąceniach1.Name = "lblWynagrodzeniePoPotrąceniach1"
        Me.lblWynagrodzeniePoPotrąceniach1.Size = New System.Drawing.Size(70, 18)
        Me.lblWynagrodzeniePoPotrąceniach1.TabIndex = 0
        Me.lblWynagrodzeniePoPotrąceniach1.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(327, 534)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(90, 21)
        Me.Label71.TabIndex = 116
        Me.Label71.Text = "RAZEM:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania10)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania11)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania9)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania8)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania7)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania6)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania5)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania4)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania3)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania2)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaOpodatkowania1)
        Me.GroupBox7.Location = New System.Drawing.Point(1065, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox7.TabIndex = 115
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Podstawa opodat."
        '
        'lblPodstawaOpodatkowania10
        '
        Me.lblPodstawaOpodatkowania10.Location = New System.Drawing.Point(13, 487)
        Me.lblPodstawaOpodatkowania10.Name = "lblPodstawaOpodatkowania10"
        Me.lblPodstawaOpodatkowania10.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania10.TabIndex = 11
        Me.lblPodstawaOpodatkowania10.Text = "0,00"
        Me.lblPodstawaOpodatkowania10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania11
        '
        Me.lblPodstawaOpodatkowania11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaOpodatkowania11.Location = New System.Drawing.Point(13, 537)
        Me.lblPodstawaOpodatkowania11.Name = "lblPodstawaOpodatkowania11"
        Me.lblPodstawaOpodatkowania11.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania11.TabIndex = 9
        Me.lblPodstawaOpodatkowania11.Text = "0,00"
        Me.lblPodstawaOpodatkowania11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania9
        '
        Me.lblPodstawaOpodatkowania9.Location = New System.Drawing.Point(13, 440)
        Me.lblPodstawaOpodatkowania9.Name = "lblPodstawaOpodatkowania9"
        Me.lblPodstawaOpodatkowania9.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania9.TabIndex = 8
        Me.lblPodstawaOpodatkowania9.Text = "0,00"
        Me.lblPodstawaOpodatkowania9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania8
        '
        Me.lblPodstawaOpodatkowania8.Location = New System.Drawing.Point(13, 395)
        Me.lblPodstawaOpodatkowania8.Name = "lblPodstawaOpodatkowania8"
        Me.lblPodstawaOpodatkowania8.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania8.TabIndex = 7
        Me.lblPodstawaOpodatkowania8.Text = "0,00"
        Me.lblPodstawaOpodatkowania8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania7
        '
        Me.lblPodstawaOpodatkowania7.Location = New System.Drawing.Point(13, 350)
        Me.lblPodstawaOpodatkowania7.Name = "lblPodstawaOpodatkowania7"
        Me.lblPodstawaOpodatkowania7.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania7.TabIndex = 6
        Me.lblPodstawaOpodatkowania7.Text = "0,00"
        Me.lblPodstawaOpodatkowania7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania6
        '
        Me.lblPodstawaOpodatkowania6.Location = New System.Drawing.Point(13, 305)
        Me.lblPodstawaOpodatkowania6.Name = "lblPodstawaOpodatkowania6"
        Me.lblPodstawaOpodatkowania6.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania6.TabIndex = 5
        Me.lblPodstawaOpodatkowania6.Text = "0,00"
        Me.lblPodstawaOpodatkowania6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania5
        '
        Me.lblPodstawaOpodatkowania5.Location = New System.Drawing.Point(13, 260)
        Me.lblPodstawaOpodatkowania5.Name = "lblPodstawaOpodatkowania5"
        Me.lblPodstawaOpodatkowania5.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania5.TabIndex = 4
        Me.lblPodstawaOpodatkowania5.Text = "0,00"
        Me.lblPodstawaOpodatkowania5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania4
        '
        Me.lblPodstawaOpodatkowania4.Location = New System.Drawing.Point(13, 215)
        Me.lblPodstawaOpodatkowania4.Name = "lblPodstawaOpodatkowania4"
        Me.lblPodstawaOpodatkowania4.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania4.TabIndex = 3
        Me.lblPodstawaOpodatkowania4.Text = "0,00"
        Me.lblPodstawaOpodatkowania4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania3
        '
        Me.lblPodstawaOpodatkowania3.Location = New System.Drawing.Point(13, 170)
        Me.lblPodstawaOpodatkowania3.Name = "lblPodstawaOpodatkowania3"
        Me.lblPodstawaOpodatkowania3.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania3.TabIndex = 2
        Me.lblPodstawaOpodatkowania3.Text = "0,00"
        Me.lblPodstawaOpodatkowania3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania2
        '
        Me.lblPodstawaOpodatkowania2.Location = New System.Drawing.Point(13, 125)
        Me.lblPodstawaOpodatkowania2.Name = "lblPodstawaOpodatkowania2"
        Me.lblPodstawaOpodatkowania2.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania2.TabIndex = 1
        Me.lblPodstawaOpodatkowania2.Text = "0,00"
        Me.lblPodstawaOpodatkowania2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania1
        '
        Me.lblPodstawaOpodatkowania1.Location = New System.Drawing.Point(13, 80)
        Me.lblPodstawaOpodatkowania1.Name = "lblPodstawaOpodatkowania1"
        Me.lblPodstawaOpodatkowania1.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaOpodatkowania1.TabIndex = 0
        Me.lblPodstawaOpodatkowania1.Text = "0,00"
        Me.lblPodstawaOpodatkowania1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe10)
        Me.GroupBox4.Controls.Add(Me.lblIlośćGodzinNieobecności)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe11)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe9)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe8)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe7)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe6)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe5)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe4)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe3)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe2)
        Me.GroupBox4.Controls.Add(Me.lblPotrącenieNiezasiłkowe1)
        Me.GroupBox4.Location = New System.Drawing.Point(637, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Potrącenie niezasiłkowe"
        '
        'lblPotrącenieNiezasiłkowe10
        '
        Me.lblPotrącenieNiezasiłkowe10.Location = New System.Drawing.Point(13, 484)
        Me.lblPotrącenieNiezasiłkowe10.Name = "lblPotrącenieNiezasiłkowe10"
        Me.lblPotrącenieNiezasiłkowe10.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe10.TabIndex = 14
        Me.lblPotrącenieNiezasiłkowe10.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćGodzinNieobecności
        '
        Me.lblIlośćGodzinNieobecności.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblIlośćGodzinNieobecności.Location = New System.Drawing.Point(38, 45)
        Me.lblIlośćGodzinNieobecności.Name = "lblIlośćGodzinNieobecności"
        Me.lblIlośćGodzinNieobecności.Size = New System.Drawing.Size(45, 18)
        Me.lblIlośćGodzinNieobecności.TabIndex = 13
        Me.lblIlośćGodzinNieobecności.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label23.Location = New System.Drawing.Point(6, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 18)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "godz.:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe11
        '
        Me.lblPotrącenieNiezasiłkowe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrącenieNiezasiłkowe11.Location = New System.Drawing.Point(13, 537)
        Me.lblPotrącenieNiezasiłkowe11.Name = "lblPotrącenieNiezasiłkowe11"
        Me.lblPotrącenieNiezasiłkowe11.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe11.TabIndex = 9
        Me.lblPotrącenieNiezasiłkowe11.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe9
        '
        Me.lblPotrącenieNiezasiłkowe9.Location = New System.Drawing.Point(13, 440)
        Me.lblPotrącenieNiezasiłkowe9.Name = "lblPotrącenieNiezasiłkowe9"
        Me.lblPotrącenieNiezasiłkowe9.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe9.TabIndex = 8
        Me.lblPotrącenieNiezasiłkowe9.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe8
        '
        Me.lblPotrącenieNiezasiłkowe8.Location = New System.Drawing.Point(13, 395)
        Me.lblPotrącenieNiezasiłkowe8.Name = "lblPotrącenieNiezasiłkowe8"
        Me.lblPotrącenieNiezasiłkowe8.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe8.TabIndex = 7
        Me.lblPotrącenieNiezasiłkowe8.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe7
        '
        Me.lblPotrącenieNiezasiłkowe7.Location = New System.Drawing.Point(13, 350)
        Me.lblPotrącenieNiezasiłkowe7.Name = "lblPotrącenieNiezasiłkowe7"
        Me.lblPotrącenieNiezasiłkowe7.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe7.TabIndex = 6
        Me.lblPotrącenieNiezasiłkowe7.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe6
        '
        Me.lblPotrącenieNiezasiłkowe6.Location = New System.Drawing.Point(13, 305)
        Me.lblPotrącenieNiezasiłkowe6.Name = "lblPotrącenieNiezasiłkowe6"
        Me.lblPotrącenieNiezasiłkowe6.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe6.TabIndex = 5
        Me.lblPotrącenieNiezasiłkowe6.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe5
        '
        Me.lblPotrącenieNiezasiłkowe5.Location = New System.Drawing.Point(13, 260)
        Me.lblPotrącenieNiezasiłkowe5.Name = "lblPotrącenieNiezasiłkowe5"
        Me.lblPotrącenieNiezasiłkowe5.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe5.TabIndex = 4
        Me.lblPotrącenieNiezasiłkowe5.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe4
        '
        Me.lblPotrącenieNiezasiłkowe4.Location = New System.Drawing.Point(13, 215)
        Me.lblPotrącenieNiezasiłkowe4.Name = "lblPotrącenieNiezasiłkowe4"
        Me.lblPotrącenieNiezasiłkowe4.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe4.TabIndex = 3
        Me.lblPotrącenieNiezasiłkowe4.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe3
        '
        Me.lblPotrącenieNiezasiłkowe3.Location = New System.Drawing.Point(13, 170)
        Me.lblPotrącenieNiezasiłkowe3.Name = "lblPotrącenieNiezasiłkowe3"
        Me.lblPotrącenieNiezasiłkowe3.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe3.TabIndex = 2
        Me.lblPotrącenieNiezasiłkowe3.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe2
        '
        Me.lblPotrącenieNiezasiłkowe2.Location = New System.Drawing.Point(13, 125)
        Me.lblPotrącenieNiezasiłkowe2.Name = "lblPotrącenieNiezasiłkowe2"
        Me.lblPotrącenieNiezasiłkowe2.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe2.TabIndex = 1
        Me.lblPotrącenieNiezasiłkowe2.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe1
        '
        Me.lblPotrącenieNiezasiłkowe1.Location = New System.Drawing.Point(13, 80)
        Me.lblPotrącenieNiezasiłkowe1.Name = "lblPotrącenieNiezasiłkowe1"
        Me.lblPotrącenieNiezasiłkowe1.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieNiezasiłkowe1.TabIndex = 0
        Me.lblPotrącenieNiezasiłkowe1.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych10)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych11)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych9)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych8)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych7)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych6)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych5)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych4)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych3)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych2)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaZdrowotnych1)
        Me.GroupBox6.Location = New System.Drawing.Point(958, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox6.TabIndex = 114
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Podstawa ubezpieczeń zdrowotnych"
        '
        'lblPodstawaZdrowotnych10
        '
        Me.lblPodstawaZdrowotnych10.Location = New System.Drawing.Point(13, 487)
        Me.lblPodstawaZdrowotnych10.Name = "lblPodstawaZdrowotnych10"
        Me.lblPodstawaZdrowotnych10.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych10.TabIndex = 11
        Me.lblPodstawaZdrowotnych10.Text = "0,00"
        Me.lblPodstawaZdrowotnych10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych11
        '
        Me.lblPodstawaZdrowotnych11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZdrowotnych11.Location = New System.Drawing.Point(13, 537)
        Me.lblPodstawaZdrowotnych11.Name = "lblPodstawaZdrowotnych11"
        Me.lblPodstawaZdrowotnych11.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych11.TabIndex = 9
        Me.lblPodstawaZdrowotnych11.Text = "0,00"
        Me.lblPodstawaZdrowotnych11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych9
        '
        Me.lblPodstawaZdrowotnych9.Location = New System.Drawing.Point(13, 440)
        Me.lblPodstawaZdrowotnych9.Name = "lblPodstawaZdrowotnych9"
        Me.lblPodstawaZdrowotnych9.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych9.TabIndex = 8
        Me.lblPodstawaZdrowotnych9.Text = "0,00"
        Me.lblPodstawaZdrowotnych9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych8
        '
        Me.lblPodstawaZdrowotnych8.Location = New System.Drawing.Point(13, 395)
        Me.lblPodstawaZdrowotnych8.Name = "lblPodstawaZdrowotnych8"
        Me.lblPodstawaZdrowotnych8.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych8.TabIndex = 7
        Me.lblPodstawaZdrowotnych8.Text = "0,00"
        Me.lblPodstawaZdrowotnych8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych7
        '
        Me.lblPodstawaZdrowotnych7.Location = New System.Drawing.Point(13, 350)
        Me.lblPodstawaZdrowotnych7.Name = "lblPodstawaZdrowotnych7"
        Me.lblPodstawaZdrowotnych7.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych7.TabIndex = 6
        Me.lblPodstawaZdrowotnych7.Text = "0,00"
        Me.lblPodstawaZdrowotnych7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych6
        '
        Me.lblPodstawaZdrowotnych6.Location = New System.Drawing.Point(13, 305)
        Me.lblPodstawaZdrowotnych6.Name = "lblPodstawaZdrowotnych6"
        Me.lblPodstawaZdrowotnych6.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych6.TabIndex = 5
        Me.lblPodstawaZdrowotnych6.Text = "0,00"
        Me.lblPodstawaZdrowotnych6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych5
        '
        Me.lblPodstawaZdrowotnych5.Location = New System.Drawing.Point(13, 260)
        Me.lblPodstawaZdrowotnych5.Name = "lblPodstawaZdrowotnych5"
        Me.lblPodstawaZdrowotnych5.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych5.TabIndex = 4
        Me.lblPodstawaZdrowotnych5.Text = "0,00"
        Me.lblPodstawaZdrowotnych5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych4
        '
        Me.lblPodstawaZdrowotnych4.Location = New System.Drawing.Point(13, 215)
        Me.lblPodstawaZdrowotnych4.Name = "lblPodstawaZdrowotnych4"
        Me.lblPodstawaZdrowotnych4.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych4.TabIndex = 3
        Me.lblPodstawaZdrowotnych4.Text = "0,00"
        Me.lblPodstawaZdrowotnych4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych3
        '
        Me.lblPodstawaZdrowotnych3.Location = New System.Drawing.Point(13, 170)
        Me.lblPodstawaZdrowotnych3.Name = "lblPodstawaZdrowotnych3"
        Me.lblPodstawaZdrowotnych3.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych3.TabIndex = 2
        Me.lblPodstawaZdrowotnych3.Text = "0,00"
        Me.lblPodstawaZdrowotnych3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych2
        '
        Me.lblPodstawaZdrowotnych2.Location = New System.Drawing.Point(13, 125)
        Me.lblPodstawaZdrowotnych2.Name = "lblPodstawaZdrowotnych2"
        Me.lblPodstawaZdrowotnych2.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych2.TabIndex = 1
        Me.lblPodstawaZdrowotnych2.Text = "0,00"
        Me.lblPodstawaZdrowotnych2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych1
        '
        Me.lblPodstawaZdrowotnych1.Location = New System.Drawing.Point(13, 80)
        Me.lblPodstawaZdrowotnych1.Name = "lblPodstawaZdrowotnych1"
        Me.lblPodstawaZdrowotnych1.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaZdrowotnych1.TabIndex = 0
        Me.lblPodstawaZdrowotnych1.Text = "0,00"
        Me.lblPodstawaZdrowotnych1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych10)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych11)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych9)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych8)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych7)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych6)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych5)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych4)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych3)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych2)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaSpołecznych1)
        Me.GroupBox5.Location = New System.Drawing.Point(851, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Podstawa ubezpieczeń społecznych"
        '
        'lblPodstawaSpołecznych10
        '
        Me.lblPodstawaSpołecznych10.Location = New System.Drawing.Point(13, 487)
        Me.lblPodstawaSpołecznych10.Name = "lblPodstawaSpołecznych10"
        Me.lblPodstawaSpołecznych10.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych10.TabIndex = 11
        Me.lblPodstawaSpołecznych10.Text = "0,00"
        Me.lblPodstawaSpołecznych10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych11
        '
        Me.lblPodstawaSpołecznych11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaSpołecznych11.Location = New System.Drawing.Point(13, 537)
        Me.lblPodstawaSpołecznych11.Name = "lblPodstawaSpołecznych11"
        Me.lblPodstawaSpołecznych11.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych11.TabIndex = 9
        Me.lblPodstawaSpołecznych11.Text = "0,00"
        Me.lblPodstawaSpołecznych11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych9
        '
        Me.lblPodstawaSpołecznych9.Location = New System.Drawing.Point(13, 440)
        Me.lblPodstawaSpołecznych9.Name = "lblPodstawaSpołecznych9"
        Me.lblPodstawaSpołecznych9.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych9.TabIndex = 8
        Me.lblPodstawaSpołecznych9.Text = "0,00"
        Me.lblPodstawaSpołecznych9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych8
        '
        Me.lblPodstawaSpołecznych8.Location = New System.Drawing.Point(13, 395)
        Me.lblPodstawaSpołecznych8.Name = "lblPodstawaSpołecznych8"
        Me.lblPodstawaSpołecznych8.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych8.TabIndex = 7
        Me.lblPodstawaSpołecznych8.Text = "0,00"
        Me.lblPodstawaSpołecznych8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych7
        '
        Me.lblPodstawaSpołecznych7.Location = New System.Drawing.Point(13, 350)
        Me.lblPodstawaSpołecznych7.Name = "lblPodstawaSpołecznych7"
        Me.lblPodstawaSpołecznych7.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych7.TabIndex = 6
        Me.lblPodstawaSpołecznych7.Text = "0,00"
        Me.lblPodstawaSpołecznych7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych6
        '
        Me.lblPodstawaSpołecznych6.Location = New System.Drawing.Point(13, 305)
        Me.lblPodstawaSpołecznych6.Name = "lblPodstawaSpołecznych6"
        Me.lblPodstawaSpołecznych6.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych6.TabIndex = 5
        Me.lblPodstawaSpołecznych6.Text = "0,00"
        Me.lblPodstawaSpołecznych6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych5
        '
        Me.lblPodstawaSpołecznych5.Location = New System.Drawing.Point(13, 260)
        Me.lblPodstawaSpołecznych5.Name = "lblPodstawaSpołecznych5"
        Me.lblPodstawaSpołecznych5.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych5.TabIndex = 4
        Me.lblPodstawaSpołecznych5.Text = "0,00"
        Me.lblPodstawaSpołecznych5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych4
        '
        Me.lblPodstawaSpołecznych4.Location = New System.Drawing.Point(13, 215)
        Me.lblPodstawaSpołecznych4.Name = "lblPodstawaSpołecznych4"
        Me.lblPodstawaSpołecznych4.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych4.TabIndex = 3
        Me.lblPodstawaSpołecznych4.Text = "0,00"
        Me.lblPodstawaSpołecznych4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych3
        '
        Me.lblPodstawaSpołecznych3.Location = New System.Drawing.Point(13, 170)
        Me.lblPodstawaSpołecznych3.Name = "lblPodstawaSpołecznych3"
        Me.lblPodstawaSpołecznych3.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych3.TabIndex = 2
        Me.lblPodstawaSpołecznych3.Text = "0,00"
        Me.lblPodstawaSpołecznych3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych2
        '
        Me.lblPodstawaSpołecznych2.Location = New System.Drawing.Point(13, 125)
        Me.lblPodstawaSpołecznych2.Name = "lblPodstawaSpołecznych2"
        Me.lblPodstawaSpołecznych2.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych2.TabIndex = 1
        Me.lblPodstawaSpołecznych2.Text = "0,00"
        Me.lblPodstawaSpołecznych2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych1
        '
        Me.lblPodstawaSpołecznych1.Location = New System.Drawing.Point(13, 80)
        Me.lblPodstawaSpołecznych1.Name = "lblPodstawaSpołecznych1"
        Me.lblPodstawaSpołecznych1.Size = New System.Drawing.Size(70, 18)
        Me.lblPodstawaSpołecznych1.TabIndex = 0
        Me.lblPodstawaSpołecznych1.Text = "0,00"
        Me.lblPodstawaSpołecznych1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe10)
        Me.GroupBox3.Controls.Add(Me.lblIlośćDniChoroby)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe11)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe9)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe8)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe7)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe6)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe5)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe4)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe3)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe2)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe1)
        Me.GroupBox3.Location = New System.Drawing.Point(530, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Potrącenie zasiłkowe"
        '
        'lblPotrącenieZasiłowe10
        '
        Me.lblPotrącenieZasiłowe10.Location = New System.Drawing.Point(13, 487)
        Me.lblPotrącenieZasiłowe10.Name = "lblPotrącenieZasiłowe10"
        Me.lblPotrącenieZasiłowe10.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe10.TabIndex = 12
        Me.lblPotrącenieZasiłowe10.Text = "0,00"
        Me.lblPotrącenieZasiłowe10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIlośćDniChoroby
        '
        Me.lblIlośćDniChoroby.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblIlośćDniChoroby.Location = New System.Drawing.Point(55, 45)
        Me.lblIlośćDniChoroby.Name = "lblIlośćDniChoroby"
        Me.lblIlośćDniChoroby.Size = New System.Drawing.Size(28, 18)
        Me.lblIlośćDniChoroby.TabIndex = 11
        Me.lblIlośćDniChoroby.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label20.Location = New System.Drawing.Point(21, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 18)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "dni:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe11
        '
        Me.lblPotrącenieZasiłowe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrącenieZasiłowe11.Location = New System.Drawing.Point(13, 537)
        Me.lblPotrącenieZasiłowe11.Name = "lblPotrącenieZasiłowe11"
        Me.lblPotrącenieZasiłowe11.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe11.TabIndex = 9
        Me.lblPotrącenieZasiłowe11.Text = "0,00"
        Me.lblPotrącenieZasiłowe11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe9
        '
        Me.lblPotrącenieZasiłowe9.Location = New System.Drawing.Point(13, 440)
        Me.lblPotrącenieZasiłowe9.Name = "lblPotrącenieZasiłowe9"
        Me.lblPotrącenieZasiłowe9.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe9.TabIndex = 8
        Me.lblPotrącenieZasiłowe9.Text = "0,00"
        Me.lblPotrącenieZasiłowe9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe8
        '
        Me.lblPotrącenieZasiłowe8.Location = New System.Drawing.Point(13, 395)
        Me.lblPotrącenieZasiłowe8.Name = "lblPotrącenieZasiłowe8"
        Me.lblPotrącenieZasiłowe8.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe8.TabIndex = 7
        Me.lblPotrącenieZasiłowe8.Text = "0,00"
        Me.lblPotrącenieZasiłowe8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe7
        '
        Me.lblPotrącenieZasiłowe7.Location = New System.Drawing.Point(13, 350)
        Me.lblPotrącenieZasiłowe7.Name = "lblPotrącenieZasiłowe7"
        Me.lblPotrącenieZasiłowe7.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe7.TabIndex = 6
        Me.lblPotrącenieZasiłowe7.Text = "0,00"
        Me.lblPotrącenieZasiłowe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe6
        '
        Me.lblPotrącenieZasiłowe6.Location = New System.Drawing.Point(13, 305)
        Me.lblPotrącenieZasiłowe6.Name = "lblPotrącenieZasiłowe6"
        Me.lblPotrącenieZasiłowe6.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe6.TabIndex = 5
        Me.lblPotrącenieZasiłowe6.Text = "0,00"
        Me.lblPotrącenieZasiłowe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe5
        '
        Me.lblPotrącenieZasiłowe5.Location = New System.Drawing.Point(13, 260)
        Me.lblPotrącenieZasiłowe5.Name = "lblPotrącenieZasiłowe5"
        Me.lblPotrącenieZasiłowe5.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe5.TabIndex = 4
        Me.lblPotrącenieZasiłowe5.Text = "0,00"
        Me.lblPotrącenieZasiłowe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe4
        '
        Me.lblPotrącenieZasiłowe4.Location = New System.Drawing.Point(13, 215)
        Me.lblPotrącenieZasiłowe4.Name = "lblPotrącenieZasiłowe4"
        Me.lblPotrącenieZasiłowe4.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe4.TabIndex = 3
        Me.lblPotrącenieZasiłowe4.Text = "0,00"
        Me.lblPotrącenieZasiłowe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe3
        '
        Me.lblPotrącenieZasiłowe3.Location = New System.Drawing.Point(13, 170)
        Me.lblPotrącenieZasiłowe3.Name = "lblPotrącenieZasiłowe3"
        Me.lblPotrącenieZasiłowe3.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe3.TabIndex = 2
        Me.lblPotrącenieZasiłowe3.Text = "0,00"
        Me.lblPotrącenieZasiłowe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe2
        '
        Me.lblPotrącenieZasiłowe2.Location = New System.Drawing.Point(13, 125)
        Me.lblPotrącenieZasiłowe2.Name = "lblPotrącenieZasiłowe2"
        Me.lblPotrącenieZasiłowe2.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe2.TabIndex = 1
        Me.lblPotrącenieZasiłowe2.Text = "0,00"
        Me.lblPotrącenieZasiłowe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe1
        '
        Me.lblPotrącenieZasiłowe1.Location = New System.Drawing.Point(13, 80)
        Me.lblPotrącenieZasiłowe1.Name = "lblPotrącenieZasiłowe1"
        Me.lblPotrącenieZasiłowe1.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe1.TabIndex = 0
        Me.lblPotrącenieZasiłowe1.Text = "0,00"
        Me.lblPotrącenieZasiłowe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.lblWartość10)
        Me.GroupBox2.Controls.Add(Me.lblWartość11)
        Me.GroupBox2.Controls.Add(Me.lblWartość9)
        Me.GroupBox2.Controls.Add(Me.lblWartość8)
        Me.GroupBox2.Controls.Add(Me.lblWartość7)
        Me.GroupBox2.Controls.Add(Me.lblWartość6)
        Me.GroupBox2.Controls.Add(Me.lblWartość5)
        Me.GroupBox2.Controls.Add(Me.lblWartość4)
        Me.GroupBox2.Controls.Add(Me.lblWartość3)
        Me.GroupBox2.Controls.Add(Me.lblWartość2)
        Me.GroupBox2.Controls.Add(Me.lblWartość1)
        Me.GroupBox2.Location = New System.Drawing.Point(423, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(93, 572)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wartość"
        '
        'lblWartość10
        '
        Me.lblWartość10.Location = New System.Drawing.Point(9, 487)
        Me.lblWartość10.Name = "lblWartość10"
        Me.lblWartość10.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość10.TabIndex = 10
        Me.lblWartość10.Text = "0,00"
        Me.lblWartość10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość11
        '
        Me.lblWartość11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWartość11.Location = New System.Drawing.Point(9, 537)
        Me.lblWartość11.Name = "lblWartość11"
        Me.lblWartość11.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość11.TabIndex = 9
        Me.lblWartość11.Text = "0,00"
        Me.lblWartość11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość9
        '
        Me.lblWartość9.Location = New System.Drawing.Point(9, 440)
        Me.lblWartość9.Name = "lblWartość9"
        Me.lblWartość9.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość9.TabIndex = 8
        Me.lblWartość9.Text = "0,00"
        Me.lblWartość9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość8
        '
        Me.lblWartość8.Location = New System.Drawing.Point(9, 395)
        Me.lblWartość8.Name = "lblWartość8"
        Me.lblWartość8.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość8.TabIndex = 7
        Me.lblWartość8.Text = "0,00"
        Me.lblWartość8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość7
        '
        Me.lblWartość7.Location = New System.Drawing.Point(9, 350)
        Me.lblWartość7.Name = "lblWartość7"
        Me.lblWartość7.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość7.TabIndex = 6
        Me.lblWartość7.Text = "0,00"
        Me.lblWartość7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość6
        '
        Me.lblWartość6.Location = New System.Drawing.Point(9, 305)
        Me.lblWartość6.Name = "lblWartość6"
        Me.lblWartość6.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość6.TabIndex = 5
        Me.lblWartość6.Text = "0,00"
        Me.lblWartość6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość5
        '
        Me.lblWartość5.Location = New System.Drawing.Point(9, 260)
        Me.lblWartość5.Name = "lblWartość5"
        Me.lblWartość5.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość5.TabIndex = 4
        Me.lblWartość5.Text = "0,00"
        Me.lblWartość5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość4
        '
        Me.lblWartość4.Location = New System.Drawing.Point(9, 215)
        Me.lblWartość4.Name = "lblWartość4"
        Me.lblWartość4.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość4.TabIndex = 3
        Me.lblWartość4.Text = "0,00"
        Me.lblWartość4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość3
        '
        Me.lblWartość3.Location = New System.Drawing.Point(9, 170)
        Me.lblWartość3.Name = "lblWartość3"
        Me.lblWartość3.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość3.TabIndex = 2
        Me.lblWartość3.Text = "0,00"
        Me.lblWartość3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość2
        '
        Me.lblWartość2.Location = New System.Drawing.Point(9, 125)
        Me.lblWartość2.Name = "lblWartość2"
        Me.lblWartość2.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość2.TabIndex = 1
        Me.lblWartość2.Text = "0,00"
        Me.lblWartość2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość1
        '
        Me.lblWartość1.Location = New System.Drawing.Point(9, 80)
        Me.lblWartość1.Name = "lblWartość1"
        Me.lblWartość1.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość1.TabIndex = 0
        Me.lblWartość1.Text = "0,00"
        Me.lblWartość1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(18, 440)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(399, 31)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające oskładkowaniu i opodatk" & _
    "owaniu na zasadach ogólnych:"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(18, 350)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(399, 31)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające tylko oskładkowaniu:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(18, 395)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(399, 31)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające tylko opodatkowaniu na z" & _
    "asadach ogólnych:"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(18, 260)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(399, 31)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Inne składniki wynagrodzeń - podlegające potrąceniu za dni nieobecności spowodowa" & _
    "nej chorobą:"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(18, 305)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(399, 31)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Inne składniki wynagrodzeń - niepodlegające potrąceniu za dni nieobecności spowod" & _
    "owanej chorobą:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(399, 31)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Wynagrodzenie zasadnicze - niepodlegające potrąceniu za dni nieobecności spowodow" & _
    "anej chorobą (np. rozliczane systemem roboczogodzin czy akordowym):"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(399, 31)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Premie wypłacane w kwocie stałej - niepodlegające potrąceniu za dni nieobecności s" & _
    "powodowanej chorobą:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(18, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(399, 31)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Premie - podlegające potrąceniu za dni nieobecności spowodowanej chorobą:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(399, 31)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Wynagrodzenie zasadnicze stałe - podlegające potrąceniu za dni nieobecności spowod" & _
    "owanej chorobą:"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(308, 22)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(600, 28)
        Me.Label53.TabIndex = 113
        Me.Label53.Text = "Wyliczenie potrąceń i wynagrodzenia za bieżący miesiąc"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmZobaczWyliczenieWynagrodzeniaZaBM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1217, 706)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmZobaczWyliczenieWynagrodzeniaZaBM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyliczenie potrąceń i wynagrodzenia za bieżący miesiąc"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
