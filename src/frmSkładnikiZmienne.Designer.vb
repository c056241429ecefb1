Partial Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnWypełnijFaktyczne = New System.Windows.Forms.Button()
        Me.btnWypełnijZmniejszane = New System.Windows.Forms.Button()
        Me.btnPrzepiszFaktyczne = New System.Windows.Forms.Button()
        Me.btnPrzepisz = New System.Windows.Forms.Button()
        Me.lblSumaFaktycznyZasiłek = New System.Windows.Forms.Label()
        Me.lblSumaZmienneWynagrodzenia = New System.Windows.Forms.Label()
        Me.grbZmienneMiesiąc8 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblMiesiąc8 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc8 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc12 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblMiesiąc12 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc12 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc5 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblMiesiąc5 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc5 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc11 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblMiesiąc11 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc11 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc4 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMiesiąc4 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc4 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc10 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblMiesiąc10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtZmienneZasiłekMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc10 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc9 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblMiesiąc9 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc9 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc7 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblMiesiąc7 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc7 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc6 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblMiesiąc6 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc6 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc3 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMiesiąc3 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc3 = New System.Windows.Forms.TextBox()
        Me.grbZmienneMiesiąc2 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMiesiąc2 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc2 = New System.Windows.Forms.TextBox()
        Me.lblSumaFaktyczneWynagrodzenie = New System.Windows.Forms.Label()
        Me.lblSumaZmienneZasiłki = New System.Windows.Forms.Label()
        Me.grbZmienneMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.txtZmienneFaktycznyZasiłekMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblMiesiąc1 = New System.Windows.Forms.Label()
        Me.txtZmienneZasiłekMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.txtZmienneWynagrodzenieMiesiąc1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lblSumaZmienneZasiłek = New System.Windows.Forms.Label()
        Me.lblSumaZmienneWynagrodzenie = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc12 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc12 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc12 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc11 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc11 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc11 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc10 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc10 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc10 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc9 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc9 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc9 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc8 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc8 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc8 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc7 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc7 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc7 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc6 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc6 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc6 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc5 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc5 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc5 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc4 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc4 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc4 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc3 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc3 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc3 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc2 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc2 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc2 = New System.Windows.Forms.Label()
        Me.grbPodstawaMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.lblZmienneZasiłekMiesiąc1 = New System.Windows.Forms.Label()
        Me.lblZmienneWynagrodzenieMiesiąc1 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.btnWyzerujDane = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.grbZmienneMiesiąc8.SuspendLayout()
        Me.grbZmienneMiesiąc12.SuspendLayout()
        Me.grbZmienneMiesiąc5.SuspendLayout()
        Me.grbZmienneMiesiąc11.SuspendLayout()
        Me.grbZmienneMiesiąc4.SuspendLayout()
        Me.grbZmienneMiesiąc10.SuspendLayout()
        Me.grbZmienneMiesiąc9.SuspendLayout()
        Me.grbZmienneMiesiąc7.SuspendLayout()
        Me.grbZmienneMiesiąc6.SuspendLayout()
        Me.grbZmienneMiesiąc3.SuspendLayout()
        Me.grbZmienneMiesiąc2.SuspendLayout()
        Me.grbZmienneMiesiąc1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.grbPodstawaMiesiąc12.SuspendLayout()
        Me.grbPodstawaMiesiąc11.SuspendLayout()
        Me.grbPodstawaMiesiąc10.SuspendLayout()
        Me.grbPodstawaMiesiąc9.SuspendLayout()
        Me.grbPodstawaMiesiąc8.SuspendLayout()
        Me.grbPodstawaMiesiąc7.SuspendLayout()
        Me.grbPodstawaMiesiąc6.SuspendLayout()
        Me.grbPodstawaMiesiąc5.SuspendLayout()
        Me.grbPodstawaMiesiąc4.SuspendLayout()
        Me.grbPodstawaMiesiąc3.SuspendLayout()
        Me.grbPodstawaMiesiąc2.SuspendLayout()
        Me.grbPodstawaMiesiąc1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(12, 4)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(777, 28)
        Me.Label53.TabIndex = 102
        Me.Label53.Text = "Ustalenie podstawy świadczeń chorobowych ze składników zmiennych"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.btnWypełnijFaktyczne)
        Me.GroupBox2.Controls.Add(Me.btnWypełnijZmniejszane)
        Me.GroupBox2.Controls.Add(Me.btnPrzepiszFaktyczne)
        Me.GroupBox2.Controls.Add(Me.btnPrzepisz)
        Me.GroupBox2.Controls.Add(Me.lblSumaFaktycznyZasiłek)
        Me.GroupBox2.Controls.Add(Me.lblSumaZmienneWynagrodzenia)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc8)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc12)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc5)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc11)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc4)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc10)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc9)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc7)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc6)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc3)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc2)
        Me.GroupBox2.Controls.Add(Me.lblSumaFaktyczneWynagrodzenie)
        Me.GroupBox2.Controls.Add(Me.lblSumaZmienneZasiłki)
        Me.GroupBox2.Controls.Add(Me.grbZmienneMiesiąc1)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(777, 569)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Składniki zmienne"
        '
        'btnWypełnijFaktyczne
        '
        Me.btnWypełnijFaktyczne.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWypełnijFaktyczne.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWypełnijFaktyczne.Location = New System.Drawing.Point(490, 65)
        Me.btnWypełnijFaktyczne.Name = "btnWypełnijFaktyczne"
        Me.btnWypełnijFaktyczne.Size = New System.Drawing.Size(58, 33)
        Me.btnWypełnijFaktyczne.TabIndex = 116
        Me.btnWypełnijFaktyczne.Text = "Wypełnij"
        Me.btnWypełnijFaktyczne.UseVisualStyleBackColor = True
        '
        'btnWypełnijZmniejszane
        '
        Me.btnWypełnijZmniejszane.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWypełnijZmniejszane.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnWypełnijZmniejszane.Location = New System.Drawing.Point(185, 65)
        Me.btnWypełnijZmniejszane.Name = "btnWypełnijZmniejszane"
        Me.btnWypełnijZmniejszane.Size = New System.Drawing.Size(58, 33)
        Me.btnWypełnijZmniejszane.TabIndex = 115
        Me.btnWypełnijZmniejszane.Text = "Wypełnij"
        Me.btnWypełnijZmniejszane.UseVisualStyleBackColor = True
        '
        'btnPrzepiszFaktyczne
        '
        Me.btnPrzepiszFaktyczne.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepiszFaktyczne.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepiszFaktyczne.Location = New System.Drawing.Point(577, 65)
        Me.btnPrzepiszFaktyczne.Name = "btnPrzepiszFaktyczne"
        Me.btnPrzepiszFaktyczne.Size = New System.Drawing.Size(58, 33)
        Me.btnPrzepiszFaktyczne.TabIndex = 114
        Me.btnPrzepiszFaktyczne.Text = "Przepisz"
        Me.btnPrzepiszFaktyczne.UseVisualStyleBackColor = True
        '
        'btnPrzepisz
        '
        Me.btnPrzepisz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepisz.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepisz.Location = New System.Drawing.Point(273, 65)
        Me.btnPrzepisz.Name = "btnPrzepisz"
        Me.btnPrzepisz.Size = New System.Drawing.Size(58, 33)
        Me.btnPrzepisz.TabIndex = 113
        Me.btnPrzepisz.Text = "Przepisz"
        Me.btnPrzepisz.UseVisualStyleBackColor = True
        '
        'lblSumaFaktycznyZasiłek
        '
        Me.lblSumaFaktycznyZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaFaktycznyZasiłek.Location = New System.Drawing.Point(650, 538)
        Me.lblSumaFaktycznyZasiłek.Name = "lblSumaFaktycznyZasiłek"
        Me.lblSumaFaktycznyZasiłek.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaFaktycznyZasiłek.TabIndex = 32
        Me.lblSumaFaktycznyZasiłek.Text = "0"
        Me.lblSumaFaktycznyZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaZmienneWynagrodzenia
        '
        Me.lblSumaZmienneWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZmienneWynagrodzenia.Location = New System.Drawing.Point(172, 538)
        Me.lblSumaZmienneWynagrodzenia.Name = "lblSumaZmienneWynagrodzenia"
        Me.lblSumaZmienneWynagrodzenia.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaZmienneWynagrodzenia.TabIndex = 31
        Me.lblSumaZmienneWynagrodzenia.Text = "0"
        Me.lblSumaZmienneWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbZmienneMiesiąc8
        '
        Me.grbZmienneMiesiąc8.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc8.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc8)
        Me.grbZmienneMiesiąc8.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8)
        Me.grbZmienneMiesiąc8.Controls.Add(Me.Label18)
        Me.grbZmienneMiesiąc8.Controls.Add(Me.lblMiesiąc8)
        Me.grbZmienneMiesiąc8.Controls.Add(Me.txtZmienneZasiłekMiesiąc8)
        Me.grbZmienneMiesiąc8.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc8)
        Me.grbZmienneMiesiąc8.Location = New System.Drawing.Point(5, 352)
        Me.grbZmienneMiesiąc8.Name = "grbZmienneMiesiąc8"
        Me.grbZmienneMiesiąc8.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc8.TabIndex = 7
        Me.grbZmienneMiesiąc8.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc8
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.Name = "txtZmienneFaktycznyZasiłekMiesiąc8"
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc8
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc8"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "8"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc8
        '
        Me.lblMiesiąc8.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc8.Name = "lblMiesiąc8"
        Me.lblMiesiąc8.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc8.TabIndex = 15
        Me.lblMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc8
        '
        Me.txtZmienneZasiłekMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc8.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc8.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc8.Name = "txtZmienneZasiłekMiesiąc8"
        Me.txtZmienneZasiłekMiesiąc8.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc8.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc8
        '
        Me.txtZmienneWynagrodzenieMiesiąc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc8.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc8.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc8.Name = "txtZmienneWynagrodzenieMiesiąc8"
        Me.txtZmienneWynagrodzenieMiesiąc8.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc8.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc12
        '
        Me.grbZmienneMiesiąc12.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc12.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc12)
        Me.grbZmienneMiesiąc12.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12)
        Me.grbZmienneMiesiąc12.Controls.Add(Me.Label27)
        Me.grbZmienneMiesiąc12.Controls.Add(Me.lblMiesiąc12)
        Me.grbZmienneMiesiąc12.Controls.Add(Me.txtZmienneZasiłekMiesiąc12)
        Me.grbZmienneMiesiąc12.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc12)
        Me.grbZmienneMiesiąc12.Location = New System.Drawing.Point(5, 496)
        Me.grbZmienneMiesiąc12.Name = "grbZmienneMiesiąc12"
        Me.grbZmienneMiesiąc12.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc12.TabIndex = 11
        Me.grbZmienneMiesiąc12.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc12
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.Name = "txtZmienneFaktycznyZasiłekMiesiąc12"
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc12
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc12"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(6, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 16)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "12"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc12
        '
        Me.lblMiesiąc12.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc12.Name = "lblMiesiąc12"
        Me.lblMiesiąc12.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc12.TabIndex = 15
        Me.lblMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc12
        '
        Me.txtZmienneZasiłekMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc12.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc12.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc12.Name = "txtZmienneZasiłekMiesiąc12"
        Me.txtZmienneZasiłekMiesiąc12.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc12.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc12
        '
        Me.txtZmienneWynagrodzenieMiesiąc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc12.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc12.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc12.Name = "txtZmienneWynagrodzenieMiesiąc12"
        Me.txtZmienneWynagrodzenieMiesiąc12.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc12.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc5
        '
        Me.grbZmienneMiesiąc5.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc5.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc5)
        Me.grbZmienneMiesiąc5.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5)
        Me.grbZmienneMiesiąc5.Controls.Add(Me.Label11)
        Me.grbZmienneMiesiąc5.Controls.Add(Me.lblMiesiąc5)
        Me.grbZmienneMiesiąc5.Controls.Add(Me.txtZmienneZasiłekMiesiąc5)
        Me.grbZmienneMiesiąc5.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc5)
        Me.grbZmienneMiesiąc5.Location = New System.Drawing.Point(5, 244)
        Me.grbZmienneMiesiąc5.Name = "grbZmienneMiesiąc5"
        Me.grbZmienneMiesiąc5.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc5.TabIndex = 4
        Me.grbZmienneMiesiąc5.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc5
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.Name = "txtZmienneFaktycznyZasiłekMiesiąc5"
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc5
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc5"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 16)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "5"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc5
        '
        Me.lblMiesiąc5.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc5.Name = "lblMiesiąc5"
        Me.lblMiesiąc5.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc5.TabIndex = 15
        Me.lblMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc5
        '
        Me.txtZmienneZasiłekMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc5.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc5.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc5.Name = "txtZmienneZasiłekMiesiąc5"
        Me.txtZmienneZasiłekMiesiąc5.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc5.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc5
        '
        Me.txtZmienneWynagrodzenieMiesiąc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc5.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc5.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc5.Name = "txtZmienneWynagrodzenieMiesiąc5"
        Me.txtZmienneWynagrodzenieMiesiąc5.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc5.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc11
        '
        Me.grbZmienneMiesiąc11.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc11.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc11)
        Me.grbZmienneMiesiąc11.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11)
        Me.grbZmienneMiesiąc11.Controls.Add(Me.Label25)
        Me.grbZmienneMiesiąc11.Controls.Add(Me.lblMiesiąc11)
        Me.grbZmienneMiesiąc11.Controls.Add(Me.txtZmienneZasiłekMiesiąc11)
        Me.grbZmienneMiesiąc11.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc11)
        Me.grbZmienneMiesiąc11.Location = New System.Drawing.Point(5, 460)
        Me.grbZmienneMiesiąc11.Name = "grbZmienneMiesiąc11"
        Me.grbZmienneMiesiąc11.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc11.TabIndex = 10
        Me.grbZmienneMiesiąc11.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc11
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.Name = "txtZmienneFaktycznyZasiłekMiesiąc11"
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc11
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc11"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 16)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "11"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc11
        '
        Me.lblMiesiąc11.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc11.Name = "lblMiesiąc11"
        Me.lblMiesiąc11.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc11.TabIndex = 15
        Me.lblMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc11
        '
        Me.txtZmienneZasiłekMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc11.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc11.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc11.Name = "txtZmienneZasiłekMiesiąc11"
        Me.txtZmienneZasiłekMiesiąc11.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc11.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc11
        '
        Me.txtZmienneWynagrodzenieMiesiąc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc11.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc11.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc11.Name = "txtZmienneWynagrodzenieMiesiąc11"
        Me.txtZmienneWynagrodzenieMiesiąc11.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc11.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc4
        '
        Me.grbZmienneMiesiąc4.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc4.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc4)
        Me.grbZmienneMiesiąc4.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4)
        Me.grbZmienneMiesiąc4.Controls.Add(Me.Label8)
        Me.grbZmienneMiesiąc4.Controls.Add(Me.lblMiesiąc4)
        Me.grbZmienneMiesiąc4.Controls.Add(Me.txtZmienneZasiłekMiesiąc4)
        Me.grbZmienneMiesiąc4.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc4)
        Me.grbZmienneMiesiąc4.Location = New System.Drawing.Point(5, 208)
        Me.grbZmienneMiesiąc4.Name = "grbZmienneMiesiąc4"
        Me.grbZmienneMiesiąc4.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc4.TabIndex = 3
        Me.grbZmienneMiesiąc4.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc4
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.Name = "txtZmienneFaktycznyZasiłekMiesiąc4"
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc4
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc4"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 16)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc4
        '
        Me.lblMiesiąc4.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc4.Name = "lblMiesiąc4"
        Me.lblMiesiąc4.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc4.TabIndex = 15
        Me.lblMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc4
        '
        Me.txtZmienneZasiłekMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc4.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc4.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc4.Name = "txtZmienneZasiłekMiesiąc4"
        Me.txtZmienneZasiłekMiesiąc4.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc4.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc4
        '
        Me.txtZmienneWynagrodzenieMiesiąc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc4.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc4.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc4.Name = "txtZmienneWynagrodzenieMiesiąc4"
        Me.txtZmienneWynagrodzenieMiesiąc4.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc4.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc10
        '
        Me.grbZmienneMiesiąc10.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc10.Controls.Add(Me.TextBox5)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.TextBox4)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc10)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.TextBox3)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.Label22)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.lblMiesiąc10)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.TextBox2)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.txtZmienneZasiłekMiesiąc10)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.TextBox1)
        Me.grbZmienneMiesiąc10.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc10)
        Me.grbZmienneMiesiąc10.Location = New System.Drawing.Point(5, 424)
        Me.grbZmienneMiesiąc10.Name = "grbZmienneMiesiąc10"
        Me.grbZmienneMiesiąc10.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc10.TabIndex = 9
        Me.grbZmienneMiesiąc10.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(269, -282)
        Me.TextBox5.MaxLength = 8
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(58, 20)
        Me.TextBox5.TabIndex = 1
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(658, -282)
        Me.TextBox4.MaxLength = 8
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(58, 20)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktycznyZasiłekMiesiąc10
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.Name = "txtZmienneFaktycznyZasiłekMiesiąc10"
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(485, -282)
        Me.TextBox3.MaxLength = 8
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(58, 20)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc10
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc10"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(6, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 16)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "10"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc10
        '
        Me.lblMiesiąc10.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc10.Name = "lblMiesiąc10"
        Me.lblMiesiąc10.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc10.TabIndex = 15
        Me.lblMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(369, -282)
        Me.TextBox2.MaxLength = 8
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(58, 20)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneZasiłekMiesiąc10
        '
        Me.txtZmienneZasiłekMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc10.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc10.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc10.Name = "txtZmienneZasiłekMiesiąc10"
        Me.txtZmienneZasiłekMiesiąc10.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc10.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(170, -282)
        Me.TextBox1.MaxLength = 8
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(58, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc10
        '
        Me.txtZmienneWynagrodzenieMiesiąc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc10.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc10.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc10.Name = "txtZmienneWynagrodzenieMiesiąc10"
        Me.txtZmienneWynagrodzenieMiesiąc10.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc10.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc9
        '
        Me.grbZmienneMiesiąc9.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc9.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc9)
        Me.grbZmienneMiesiąc9.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9)
        Me.grbZmienneMiesiąc9.Controls.Add(Me.Label20)
        Me.grbZmienneMiesiąc9.Controls.Add(Me.lblMiesiąc9)
        Me.grbZmienneMiesiąc9.Controls.Add(Me.txtZmienneZasiłekMiesiąc9)
        Me.grbZmienneMiesiąc9.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc9)
        Me.grbZmienneMiesiąc9.Location = New System.Drawing.Point(5, 388)
        Me.grbZmienneMiesiąc9.Name = "grbZmienneMiesiąc9"
        Me.grbZmienneMiesiąc9.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc9.TabIndex = 8
        Me.grbZmienneMiesiąc9.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc9
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.Name = "txtZmienneFaktycznyZasiłekMiesiąc9"
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc9
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc9"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 16)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "9"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc9
        '
        Me.lblMiesiąc9.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc9.Name = "lblMiesiąc9"
        Me.lblMiesiąc9.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc9.TabIndex = 15
        Me.lblMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc9
        '
        Me.txtZmienneZasiłekMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc9.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc9.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc9.Name = "txtZmienneZasiłekMiesiąc9"
        Me.txtZmienneZasiłekMiesiąc9.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc9.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc9
        '
        Me.txtZmienneWynagrodzenieMiesiąc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc9.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc9.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc9.Name = "txtZmienneWynagrodzenieMiesiąc9"
        Me.txtZmienneWynagrodzenieMiesiąc9.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc9.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc7
        '
        Me.grbZmienneMiesiąc7.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc7.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc7)
        Me.grbZmienneMiesiąc7.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7)
        Me.grbZmienneMiesiąc7.Controls.Add(Me.Label16)
        Me.grbZmienneMiesiąc7.Controls.Add(Me.lblMiesiąc7)
        Me.grbZmienneMiesiąc7.Controls.Add(Me.txtZmienneZasiłekMiesiąc7)
        Me.grbZmienneMiesiąc7.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc7)
        Me.grbZmienneMiesiąc7.Location = New System.Drawing.Point(5, 316)
        Me.grbZmienneMiesiąc7.Name = "grbZmienneMiesiąc7"
        Me.grbZmienneMiesiąc7.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc7.TabIndex = 6
        Me.grbZmienneMiesiąc7.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc7
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.Name = "txtZmienneFaktycznyZasiłekMiesiąc7"
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc7
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc7"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 16)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "7"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc7
        '
        Me.lblMiesiąc7.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc7.Name = "lblMiesiąc7"
        Me.lblMiesiąc7.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc7.TabIndex = 15
        Me.lblMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc7
        '
        Me.txtZmienneZasiłekMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc7.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc7.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc7.Name = "txtZmienneZasiłekMiesiąc7"
        Me.txtZmienneZasiłekMiesiąc7.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc7.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc7
        '
        Me.txtZmienneWynagrodzenieMiesiąc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc7.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc7.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc7.Name = "txtZmienneWynagrodzenieMiesiąc7"
        Me.txtZmienneWynagrodzenieMiesiąc7.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc7.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc6
        '
        Me.grbZmienneMiesiąc6.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc6.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc6)
        Me.grbZmienneMiesiąc6.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6)
        Me.grbZmienneMiesiąc6.Controls.Add(Me.Label14)
        Me.grbZmienneMiesiąc6.Controls.Add(Me.lblMiesiąc6)
        Me.grbZmienneMiesiąc6.Controls.Add(Me.txtZmienneZasiłekMiesiąc6)
        Me.grbZmienneMiesiąc6.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc6)
        Me.grbZmienneMiesiąc6.Location = New System.Drawing.Point(5, 280)
        Me.grbZmienneMiesiąc6.Name = "grbZmienneMiesiąc6"
        Me.grbZmienneMiesiąc6.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc6.TabIndex = 5
        Me.grbZmienneMiesiąc6.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc6
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.Name = "txtZmienneFaktycznyZasiłekMiesiąc6"
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc6
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc6"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 16)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "6"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc6
        '
        Me.lblMiesiąc6.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc6.Name = "lblMiesiąc6"
        Me.lblMiesiąc6.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc6.TabIndex = 15
        Me.lblMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc6
        '
        Me.txtZmienneZasiłekMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc6.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc6.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc6.Name = "txtZmienneZasiłekMiesiąc6"
        Me.txtZmienneZasiłekMiesiąc6.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc6.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc6
        '
        Me.txtZmienneWynagrodzenieMiesiąc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc6.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc6.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc6.Name = "txtZmienneWynagrodzenieMiesiąc6"
        Me.txtZmienneWynagrodzenieMiesiąc6.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc6.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc3
        '
        Me.grbZmienneMiesiąc3.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc3.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc3)
        Me.grbZmienneMiesiąc3.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3)
        Me.grbZmienneMiesiąc3.Controls.Add(Me.Label6)
        Me.grbZmienneMiesiąc3.Controls.Add(Me.lblMiesiąc3)
        Me.grbZmienneMiesiąc3.Controls.Add(Me.txtZmienneZasiłekMiesiąc3)
        Me.grbZmienneMiesiąc3.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc3)
        Me.grbZmienneMiesiąc3.Location = New System.Drawing.Point(5, 172)
        Me.grbZmienneMiesiąc3.Name = "grbZmienneMiesiąc3"
        Me.grbZmienneMiesiąc3.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc3.TabIndex = 2
        Me.grbZmienneMiesiąc3.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc3
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.Name = "txtZmienneFaktycznyZasiłekMiesiąc3"
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc3
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc3"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc3
        '
        Me.lblMiesiąc3.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc3.Name = "lblMiesiąc3"
        Me.lblMiesiąc3.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc3.TabIndex = 15
        Me.lblMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc3
        '
        Me.txtZmienneZasiłekMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc3.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc3.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc3.Name = "txtZmienneZasiłekMiesiąc3"
        Me.txtZmienneZasiłekMiesiąc3.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc3.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc3
        '
        Me.txtZmienneWynagrodzenieMiesiąc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc3.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc3.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc3.Name = "txtZmienneWynagrodzenieMiesiąc3"
        Me.txtZmienneWynagrodzenieMiesiąc3.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc3.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grbZmienneMiesiąc2
        '
        Me.grbZmienneMiesiąc2.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc2.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc2)
        Me.grbZmienneMiesiąc2.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2)
        Me.grbZmienneMiesiąc2.Controls.Add(Me.Label3)
        Me.grbZmienneMiesiąc2.Controls.Add(Me.lblMiesiąc2)
        Me.grbZmienneMiesiąc2.Controls.Add(Me.txtZmienneZasiłekMiesiąc2)
        Me.grbZmienneMiesiąc2.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc2)
        Me.grbZmienneMiesiąc2.Location = New System.Drawing.Point(5, 136)
        Me.grbZmienneMiesiąc2.Name = "grbZmienneMiesiąc2"
        Me.grbZmienneMiesiąc2.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc2.TabIndex = 1
        Me.grbZmienneMiesiąc2.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc2
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.Name = "txtZmienneFaktycznyZasiłekMiesiąc2"
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc2
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc2"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc2
        '
        Me.lblMiesiąc2.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc2.Name = "lblMiesiąc2"
        Me.lblMiesiąc2.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc2.TabIndex = 15
        Me.lblMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc2
        '
        Me.txtZmienneZasiłekMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc2.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc2.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc2.Name = "txtZmienneZasiłekMiesiąc2"
        Me.txtZmienneZasiłekMiesiąc2.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc2.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc2
        '
        Me.txtZmienneWynagrodzenieMiesiąc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc2.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc2.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc2.Name = "txtZmienneWynagrodzenieMiesiąc2"
        Me.txtZmienneWynagrodzenieMiesiąc2.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc2.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSumaFaktyczneWynagrodzenie
        '
        Me.lblSumaFaktyczneWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaFaktyczneWynagrodzenie.Location = New System.Drawing.Point(477, 538)
        Me.lblSumaFaktyczneWynagrodzenie.Name = "lblSumaFaktyczneWynagrodzenie"
        Me.lblSumaFaktyczneWynagrodzenie.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaFaktyczneWynagrodzenie.TabIndex = 24
        Me.lblSumaFaktyczneWynagrodzenie.Text = "0"
        Me.lblSumaFaktyczneWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaZmienneZasiłki
        '
        Me.lblSumaZmienneZasiłki.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZmienneZasiłki.Location = New System.Drawing.Point(347, 538)
        Me.lblSumaZmienneZasiłki.Name = "lblSumaZmienneZasiłki"
        Me.lblSumaZmienneZasiłki.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaZmienneZasiłki.TabIndex = 23
        Me.lblSumaZmienneZasiłki.Text = "0"
        Me.lblSumaZmienneZasiłki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbZmienneMiesiąc1
        '
        Me.grbZmienneMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbZmienneMiesiąc1.Controls.Add(Me.txtZmienneFaktycznyZasiłekMiesiąc1)
        Me.grbZmienneMiesiąc1.Controls.Add(Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1)
        Me.grbZmienneMiesiąc1.Controls.Add(Me.Label9)
        Me.grbZmienneMiesiąc1.Controls.Add(Me.lblMiesiąc1)
        Me.grbZmienneMiesiąc1.Controls.Add(Me.txtZmienneZasiłekMiesiąc1)
        Me.grbZmienneMiesiąc1.Controls.Add(Me.txtZmienneWynagrodzenieMiesiąc1)
        Me.grbZmienneMiesiąc1.Location = New System.Drawing.Point(5, 100)
        Me.grbZmienneMiesiąc1.Name = "grbZmienneMiesiąc1"
        Me.grbZmienneMiesiąc1.Size = New System.Drawing.Size(767, 32)
        Me.grbZmienneMiesiąc1.TabIndex = 0
        Me.grbZmienneMiesiąc1.TabStop = False
        '
        'txtZmienneFaktycznyZasiłekMiesiąc1
        '
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.Location = New System.Drawing.Point(658, 10)
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.MaxLength = 8
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.Name = "txtZmienneFaktycznyZasiłekMiesiąc1"
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.TabIndex = 4
        Me.txtZmienneFaktycznyZasiłekMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneFaktyczneWynagrodzenieMiesiąc1
        '
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Location = New System.Drawing.Point(485, 10)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.MaxLength = 8
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Name = "txtZmienneFaktyczneWynagrodzenieMiesiąc1"
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.TabIndex = 3
        Me.txtZmienneFaktyczneWynagrodzenieMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiesiąc1
        '
        Me.lblMiesiąc1.Location = New System.Drawing.Point(30, 11)
        Me.lblMiesiąc1.Name = "lblMiesiąc1"
        Me.lblMiesiąc1.Size = New System.Drawing.Size(108, 16)
        Me.lblMiesiąc1.TabIndex = 15
        Me.lblMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtZmienneZasiłekMiesiąc1
        '
        Me.txtZmienneZasiłekMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneZasiłekMiesiąc1.Location = New System.Drawing.Point(355, 10)
        Me.txtZmienneZasiłekMiesiąc1.MaxLength = 8
        Me.txtZmienneZasiłekMiesiąc1.Name = "txtZmienneZasiłekMiesiąc1"
        Me.txtZmienneZasiłekMiesiąc1.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneZasiłekMiesiąc1.TabIndex = 2
        Me.txtZmienneZasiłekMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZmienneWynagrodzenieMiesiąc1
        '
        Me.txtZmienneWynagrodzenieMiesiąc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZmienneWynagrodzenieMiesiąc1.Location = New System.Drawing.Point(180, 10)
        Me.txtZmienneWynagrodzenieMiesiąc1.MaxLength = 8
        Me.txtZmienneWynagrodzenieMiesiąc1.Name = "txtZmienneWynagrodzenieMiesiąc1"
        Me.txtZmienneWynagrodzenieMiesiąc1.Size = New System.Drawing.Size(58, 20)
        Me.txtZmienneWynagrodzenieMiesiąc1.TabIndex = 0
        Me.txtZmienneWynagrodzenieMiesiąc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(768, 43)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(453, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 31)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Składniki zmienne przyjmowane w kwocie faktycznej - brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   do wyn. chor.                                   do zasiłku chor.    "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 31)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Miesiąc / Rok"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 31)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Lp."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(143, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(310, 31)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Składniki zmienne pomniejszane proporcjonalnie - brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    do wyn. chor.                                 do zasiłku chor. "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(14, 625)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 0
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox6.Controls.Add(Me.GroupBox32)
        Me.GroupBox6.Controls.Add(Me.lblSumaZmienneZasiłek)
        Me.GroupBox6.Controls.Add(Me.lblSumaZmienneWynagrodzenie)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc12)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc11)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc10)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc9)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc8)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc7)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc6)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc5)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc4)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc3)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc2)
        Me.GroupBox6.Controls.Add(Me.grbPodstawaMiesiąc1)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox6.Location = New System.Drawing.Point(795, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(217, 569)
        Me.GroupBox6.TabIndex = 116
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
        Me.Label111.Text = "Podstawa świadczeń chorobowych" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wynagrodzenia                    zasiłku"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSumaZmienneZasiłek
        '
        Me.lblSumaZmienneZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZmienneZasiłek.Location = New System.Drawing.Point(119, 538)
        Me.lblSumaZmienneZasiłek.Name = "lblSumaZmienneZasiłek"
        Me.lblSumaZmienneZasiłek.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaZmienneZasiłek.TabIndex = 26
        Me.lblSumaZmienneZasiłek.Text = "0,00"
        Me.lblSumaZmienneZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaZmienneWynagrodzenie
        '
        Me.lblSumaZmienneWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZmienneWynagrodzenie.Location = New System.Drawing.Point(26, 538)
        Me.lblSumaZmienneWynagrodzenie.Name = "lblSumaZmienneWynagrodzenie"
        Me.lblSumaZmienneWynagrodzenie.Size = New System.Drawing.Size(71, 20)
        Me.lblSumaZmienneWynagrodzenie.TabIndex = 25
        Me.lblSumaZmienneWynagrodzenie.Text = "0,00"
        Me.lblSumaZmienneWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc12
        '
        Me.grbPodstawaMiesiąc12.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc12.Controls.Add(Me.lblZmienneZasiłekMiesiąc12)
        Me.grbPodstawaMiesiąc12.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc12)
        Me.grbPodstawaMiesiąc12.Location = New System.Drawing.Point(4, 496)
        Me.grbPodstawaMiesiąc12.Name = "grbPodstawaMiesiąc12"
        Me.grbPodstawaMiesiąc12.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc12.TabIndex = 14
        Me.grbPodstawaMiesiąc12.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc12
        '
        Me.lblZmienneZasiłekMiesiąc12.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc12.Name = "lblZmienneZasiłekMiesiąc12"
        Me.lblZmienneZasiłekMiesiąc12.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc12.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc12.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc12
        '
        Me.lblZmienneWynagrodzenieMiesiąc12.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc12.Name = "lblZmienneWynagrodzenieMiesiąc12"
        Me.lblZmienneWynagrodzenieMiesiąc12.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc12.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc12.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc11
        '
        Me.grbPodstawaMiesiąc11.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc11.Controls.Add(Me.lblZmienneZasiłekMiesiąc11)
        Me.grbPodstawaMiesiąc11.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc11)
        Me.grbPodstawaMiesiąc11.Location = New System.Drawing.Point(4, 460)
        Me.grbPodstawaMiesiąc11.Name = "grbPodstawaMiesiąc11"
        Me.grbPodstawaMiesiąc11.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc11.TabIndex = 13
        Me.grbPodstawaMiesiąc11.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc11
        '
        Me.lblZmienneZasiłekMiesiąc11.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc11.Name = "lblZmienneZasiłekMiesiąc11"
        Me.lblZmienneZasiłekMiesiąc11.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc11.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc11.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc11
        '
        Me.lblZmienneWynagrodzenieMiesiąc11.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc11.Name = "lblZmienneWynagrodzenieMiesiąc11"
        Me.lblZmienneWynagrodzenieMiesiąc11.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc11.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc10
        '
        Me.grbPodstawaMiesiąc10.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc10.Controls.Add(Me.lblZmienneZasiłekMiesiąc10)
        Me.grbPodstawaMiesiąc10.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc10)
        Me.grbPodstawaMiesiąc10.Location = New System.Drawing.Point(4, 424)
        Me.grbPodstawaMiesiąc10.Name = "grbPodstawaMiesiąc10"
        Me.grbPodstawaMiesiąc10.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc10.TabIndex = 12
        Me.grbPodstawaMiesiąc10.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc10
        '
        Me.lblZmienneZasiłekMiesiąc10.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc10.Name = "lblZmienneZasiłekMiesiąc10"
        Me.lblZmienneZasiłekMiesiąc10.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc10.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc10.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc10
        '
        Me.lblZmienneWynagrodzenieMiesiąc10.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc10.Name = "lblZmienneWynagrodzenieMiesiąc10"
        Me.lblZmienneWynagrodzenieMiesiąc10.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc10.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc9
        '
        Me.grbPodstawaMiesiąc9.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc9.Controls.Add(Me.lblZmienneZasiłekMiesiąc9)
        Me.grbPodstawaMiesiąc9.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc9)
        Me.grbPodstawaMiesiąc9.Location = New System.Drawing.Point(4, 388)
        Me.grbPodstawaMiesiąc9.Name = "grbPodstawaMiesiąc9"
        Me.grbPodstawaMiesiąc9.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc9.TabIndex = 11
        Me.grbPodstawaMiesiąc9.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc9
        '
        Me.lblZmienneZasiłekMiesiąc9.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc9.Name = "lblZmienneZasiłekMiesiąc9"
        Me.lblZmienneZasiłekMiesiąc9.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc9.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc9.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc9
        '
        Me.lblZmienneWynagrodzenieMiesiąc9.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc9.Name = "lblZmienneWynagrodzenieMiesiąc9"
        Me.lblZmienneWynagrodzenieMiesiąc9.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc9.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc9.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc8
        '
        Me.grbPodstawaMiesiąc8.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc8.Controls.Add(Me.lblZmienneZasiłekMiesiąc8)
        Me.grbPodstawaMiesiąc8.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc8)
        Me.grbPodstawaMiesiąc8.Location = New System.Drawing.Point(4, 352)
        Me.grbPodstawaMiesiąc8.Name = "grbPodstawaMiesiąc8"
        Me.grbPodstawaMiesiąc8.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc8.TabIndex = 10
        Me.grbPodstawaMiesiąc8.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc8
        '
        Me.lblZmienneZasiłekMiesiąc8.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc8.Name = "lblZmienneZasiłekMiesiąc8"
        Me.lblZmienneZasiłekMiesiąc8.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc8.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc8.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc8
        '
        Me.lblZmienneWynagrodzenieMiesiąc8.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc8.Name = "lblZmienneWynagrodzenieMiesiąc8"
        Me.lblZmienneWynagrodzenieMiesiąc8.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc8.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc7
        '
        Me.grbPodstawaMiesiąc7.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc7.Controls.Add(Me.lblZmienneZasiłekMiesiąc7)
        Me.grbPodstawaMiesiąc7.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc7)
        Me.grbPodstawaMiesiąc7.Location = New System.Drawing.Point(4, 316)
        Me.grbPodstawaMiesiąc7.Name = "grbPodstawaMiesiąc7"
        Me.grbPodstawaMiesiąc7.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc7.TabIndex = 9
        Me.grbPodstawaMiesiąc7.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc7
        '
        Me.lblZmienneZasiłekMiesiąc7.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc7.Name = "lblZmienneZasiłekMiesiąc7"
        Me.lblZmienneZasiłekMiesiąc7.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc7.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc7.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc7
        '
        Me.lblZmienneWynagrodzenieMiesiąc7.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc7.Name = "lblZmienneWynagrodzenieMiesiąc7"
        Me.lblZmienneWynagrodzenieMiesiąc7.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc7.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc6
        '
        Me.grbPodstawaMiesiąc6.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc6.Controls.Add(Me.lblZmienneZasiłekMiesiąc6)
        Me.grbPodstawaMiesiąc6.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc6)
        Me.grbPodstawaMiesiąc6.Location = New System.Drawing.Point(4, 280)
        Me.grbPodstawaMiesiąc6.Name = "grbPodstawaMiesiąc6"
        Me.grbPodstawaMiesiąc6.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc6.TabIndex = 8
        Me.grbPodstawaMiesiąc6.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc6
        '
        Me.lblZmienneZasiłekMiesiąc6.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc6.Name = "lblZmienneZasiłekMiesiąc6"
        Me.lblZmienneZasiłekMiesiąc6.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc6.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc6.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc6
        '
        Me.lblZmienneWynagrodzenieMiesiąc6.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc6.Name = "lblZmienneWynagrodzenieMiesiąc6"
        Me.lblZmienneWynagrodzenieMiesiąc6.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc6.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc6.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc5
        '
        Me.grbPodstawaMiesiąc5.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc5.Controls.Add(Me.lblZmienneZasiłekMiesiąc5)
        Me.grbPodstawaMiesiąc5.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc5)
        Me.grbPodstawaMiesiąc5.Location = New System.Drawing.Point(4, 244)
        Me.grbPodstawaMiesiąc5.Name = "grbPodstawaMiesiąc5"
        Me.grbPodstawaMiesiąc5.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc5.TabIndex = 7
        Me.grbPodstawaMiesiąc5.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc5
        '
        Me.lblZmienneZasiłekMiesiąc5.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc5.Name = "lblZmienneZasiłekMiesiąc5"
        Me.lblZmienneZasiłekMiesiąc5.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc5.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc5.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc5
        '
        Me.lblZmienneWynagrodzenieMiesiąc5.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc5.Name = "lblZmienneWynagrodzenieMiesiąc5"
        Me.lblZmienneWynagrodzenieMiesiąc5.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc5.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc5.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc4
        '
        Me.grbPodstawaMiesiąc4.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc4.Controls.Add(Me.lblZmienneZasiłekMiesiąc4)
        Me.grbPodstawaMiesiąc4.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc4)
        Me.grbPodstawaMiesiąc4.Location = New System.Drawing.Point(4, 208)
        Me.grbPodstawaMiesiąc4.Name = "grbPodstawaMiesiąc4"
        Me.grbPodstawaMiesiąc4.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc4.TabIndex = 6
        Me.grbPodstawaMiesiąc4.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc4
        '
        Me.lblZmienneZasiłekMiesiąc4.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc4.Name = "lblZmienneZasiłekMiesiąc4"
        Me.lblZmienneZasiłekMiesiąc4.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc4.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc4.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc4
        '
        Me.lblZmienneWynagrodzenieMiesiąc4.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc4.Name = "lblZmienneWynagrodzenieMiesiąc4"
        Me.lblZmienneWynagrodzenieMiesiąc4.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc4.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc3
        '
        Me.grbPodstawaMiesiąc3.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc3.Controls.Add(Me.lblZmienneZasiłekMiesiąc3)
        Me.grbPodstawaMiesiąc3.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc3)
        Me.grbPodstawaMiesiąc3.Location = New System.Drawing.Point(4, 172)
        Me.grbPodstawaMiesiąc3.Name = "grbPodstawaMiesiąc3"
        Me.grbPodstawaMiesiąc3.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc3.TabIndex = 5
        Me.grbPodstawaMiesiąc3.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc3
        '
        Me.lblZmienneZasiłekMiesiąc3.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc3.Name = "lblZmienneZasiłekMiesiąc3"
        Me.lblZmienneZasiłekMiesiąc3.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc3.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc3.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc3
        '
        Me.lblZmienneWynagrodzenieMiesiąc3.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc3.Name = "lblZmienneWynagrodzenieMiesiąc3"
        Me.lblZmienneWynagrodzenieMiesiąc3.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc3.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc2
        '
        Me.grbPodstawaMiesiąc2.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc2.Controls.Add(Me.lblZmienneZasiłekMiesiąc2)
        Me.grbPodstawaMiesiąc2.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc2)
        Me.grbPodstawaMiesiąc2.Location = New System.Drawing.Point(4, 136)
        Me.grbPodstawaMiesiąc2.Name = "grbPodstawaMiesiąc2"
        Me.grbPodstawaMiesiąc2.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc2.TabIndex = 4
        Me.grbPodstawaMiesiąc2.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc2
        '
        Me.lblZmienneZasiłekMiesiąc2.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc2.Name = "lblZmienneZasiłekMiesiąc2"
        Me.lblZmienneZasiłekMiesiąc2.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc2.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc2.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc2
        '
        Me.lblZmienneWynagrodzenieMiesiąc2.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc2.Name = "lblZmienneWynagrodzenieMiesiąc2"
        Me.lblZmienneWynagrodzenieMiesiąc2.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc2.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc2.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbPodstawaMiesiąc1
        '
        Me.grbPodstawaMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbPodstawaMiesiąc1.Controls.Add(Me.lblZmienneZasiłekMiesiąc1)
        Me.grbPodstawaMiesiąc1.Controls.Add(Me.lblZmienneWynagrodzenieMiesiąc1)
        Me.grbPodstawaMiesiąc1.Location = New System.Drawing.Point(4, 100)
        Me.grbPodstawaMiesiąc1.Name = "grbPodstawaMiesiąc1"
        Me.grbPodstawaMiesiąc1.Size = New System.Drawing.Size(208, 32)
        Me.grbPodstawaMiesiąc1.TabIndex = 3
        Me.grbPodstawaMiesiąc1.TabStop = False
        '
        'lblZmienneZasiłekMiesiąc1
        '
        Me.lblZmienneZasiłekMiesiąc1.Location = New System.Drawing.Point(115, 10)
        Me.lblZmienneZasiłekMiesiąc1.Name = "lblZmienneZasiłekMiesiąc1"
        Me.lblZmienneZasiłekMiesiąc1.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneZasiłekMiesiąc1.TabIndex = 10
        Me.lblZmienneZasiłekMiesiąc1.Text = "0,00"
        Me.lblZmienneZasiłekMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZmienneWynagrodzenieMiesiąc1
        '
        Me.lblZmienneWynagrodzenieMiesiąc1.Location = New System.Drawing.Point(22, 11)
        Me.lblZmienneWynagrodzenieMiesiąc1.Name = "lblZmienneWynagrodzenieMiesiąc1"
        Me.lblZmienneWynagrodzenieMiesiąc1.Size = New System.Drawing.Size(71, 20)
        Me.lblZmienneWynagrodzenieMiesiąc1.TabIndex = 9
        Me.lblZmienneWynagrodzenieMiesiąc1.Text = "0,00"
        Me.lblZmienneWynagrodzenieMiesiąc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(795, 4)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(217, 28)
        Me.Label84.TabIndex = 115
        Me.Label84.Text = "Podstawa świadczeń"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnWyzerujDane
        '
        Me.btnWyzerujDane.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWyzerujDane.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnWyzerujDane.Location = New System.Drawing.Point(795, 625)
        Me.btnWyzerujDane.Name = "btnWyzerujDane"
        Me.btnWyzerujDane.Size = New System.Drawing.Size(217, 33)
        Me.btnWyzerujDane.TabIndex = 117
        Me.btnWyzerujDane.Text = "Wyzeruj dane zmienne"
        Me.btnWyzerujDane.UseVisualStyleBackColor = True
        '
        'frmSkładnikiZmienne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1025, 673)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnWyzerujDane)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label53)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSkładnikiZmienne"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Składniki zmienne"
        Me.GroupBox2.ResumeLayout(False)
        Me.grbZmienneMiesiąc8.ResumeLayout(False)
        Me.grbZmienneMiesiąc8.PerformLayout()
        Me.grbZmienneMiesiąc12.ResumeLayout(False)
        Me.grbZmienneMiesiąc12.PerformLayout()
        Me.grbZmienneMiesiąc5.ResumeLayout(False)
        Me.grbZmienneMiesiąc5.PerformLayout()
        Me.grbZmienneMiesiąc11.ResumeLayout(False)
        Me.grbZmienneMiesiąc11.PerformLayout()
        Me.grbZmienneMiesiąc4.ResumeLayout(False)
        Me.grbZmienneMiesiąc4.PerformLayout()
        Me.grbZmienneMiesiąc10.ResumeLayout(False)
        Me.grbZmienneMiesiąc10.PerformLayout()
        Me.grbZmienneMiesiąc9.ResumeLayout(False)
        Me.grbZmienneMiesiąc9.PerformLayout()
        Me.grbZmienneMiesiąc7.ResumeLayout(False)
        Me.grbZmienneMiesiąc7.PerformLayout()
        Me.grbZmienneMiesiąc6.ResumeLayout(False)
        Me.grbZmienneMiesiąc6.PerformLayout()
        Me.grbZmienneMiesiąc3.ResumeLayout(False)
        Me.grbZmienneMiesiąc3.PerformLayout()
        Me.grbZmienneMiesiąc2.ResumeLayout(False)
        Me.grbZmienneMiesiąc2.PerformLayout()
        Me.grbZmienneMiesiąc1.ResumeLayout(False)
        Me.grbZmienneMiesiąc1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.grbPodstawaMiesiąc12.ResumeLayout(False)
        Me.grbPodstawaMiesiąc11.ResumeLayout(False)
        Me.grbPodstawaMiesiąc10.ResumeLayout(False)
        Me.grbPodstawaMiesiąc9.ResumeLayout(False)
        Me.grbPodstawaMiesiąc8.ResumeLayout(False)
        Me.grbPodstawaMiesiąc7.ResumeLayout(False)
        Me.grbPodstawaMiesiąc6.ResumeLayout(False)
        Me.grbPodstawaMiesiąc5.ResumeLayout(False)
        Me.grbPodstawaMiesiąc4.ResumeLayout(False)
        Me.grbPodstawaMiesiąc3.ResumeLayout(False)
        Me.grbPodstawaMiesiąc2.ResumeLayout(False)
        Me.grbPodstawaMiesiąc1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
