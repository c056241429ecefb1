<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWydruk_LP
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOkresRozliczeniowyMiesiąc = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOkresRozliczeniowyRok = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblWymiarCzasuPracy = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblWartość1 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe1 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe1 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach1 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych1 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych1 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania1 = New System.Windows.Forms.Label()
        Me.lblWartość2 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe2 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe2 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach2 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych2 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych2 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania2 = New System.Windows.Forms.Label()
        Me.lblWartość3 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe3 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe3 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach3 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych3 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych3 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania3 = New System.Windows.Forms.Label()
        Me.lblWartość4 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe4 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe4 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach4 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych4 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych4 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania4 = New System.Windows.Forms.Label()
        Me.lblWartość5 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe5 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe5 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach5 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych5 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych5 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania5 = New System.Windows.Forms.Label()
        Me.lblWartość6 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe6 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe6 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach6 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych6 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych6 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania6 = New System.Windows.Forms.Label()
        Me.lblWartość7 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe7 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe7 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach7 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych7 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych7 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania7 = New System.Windows.Forms.Label()
        Me.lblWartość8 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe8 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe8 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach8 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych8 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych8 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania8 = New System.Windows.Forms.Label()
        Me.lblWartość9 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe9 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe9 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach9 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych9 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych9 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania9 = New System.Windows.Forms.Label()
        Me.lblWartość10 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe10 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe10 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach10 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych10 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych10 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania10 = New System.Windows.Forms.Label()
        Me.lblWartość11 = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe11 = New System.Windows.Forms.Label()
        Me.lblPotrącenieNiezasiłkowe11 = New System.Windows.Forms.Label()
        Me.lblWynagrodzeniePoPotrąceniach11 = New System.Windows.Forms.Label()
        Me.lblPodstawaSpołecznych11 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnych11 = New System.Windows.Forms.Label()
        Me.lblPodstawaOpodatkowania11 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblIlośćDniChoroby = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblIlośćGodzinNieobecności = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblWynagrodzenieZasadnicze = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblWynagrodzenieChorobowe = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblDniWynagrodzeniaChorobowego80 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblDniWynagrodzeniaChorobowego100 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblZasiłekChorobowy = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuChorobowego70 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuChorobowego80 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuChorobowego100 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblZasiłekOpiekuńczy = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblDniZasiłkuOpiekuńczego = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblPodstawaEmerytalnoRentowa = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblEmerytalne = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblRentowe = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lblPodstawaChorobowa = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblChorobowe = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblSumaSpolecznego = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnego = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblZdrowotne = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblKUP = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblDochód = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblPodatekDochodowy = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczane = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblZaliczka = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblWynagrodzenieNetto = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblKwotaDoWypłaty = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblPodstawaERPracodawcy = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblEmerytalnePracod = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblRentowePracod = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lblPodstawaWypadkowego = New System.Windows.Forms.Label()
        Me.lblWypadkoweTekst = New System.Windows.Forms.Label()
        Me.lblWypadkowe = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblSumaSpołecznychPracod = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lblPodstawaFunduszy = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblSumaFunduszy = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblBruttoKoszty = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lblWynagrodzenieChoroboweKoszty = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblNarzutRazem = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lblKosztyRazem = New System.Windows.Forms.Label()
        Me.btnZamknij = New System.Windows.Forms.Button()
        Me.btnDrukuj = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(966, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lista płac"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblOkresRozliczeniowyMiesiąc)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblOkresRozliczeniowyRok)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblWymiarCzasuPracy)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(966, 42)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Okres rozliczeniowy"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Miesiąc:"
        '
        'lblOkresRozliczeniowyMiesiąc
        '
        Me.lblOkresRozliczeniowyMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkresRozliczeniowyMiesiąc.Location = New System.Drawing.Point(80, 17)
        Me.lblOkresRozliczeniowyMiesiąc.Name = "lblOkresRozliczeniowyMiesiąc"
        Me.lblOkresRozliczeniowyMiesiąc.Size = New System.Drawing.Size(90, 16)
        Me.lblOkresRozliczeniowyMiesiąc.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(190, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Rok:"
        '
        'lblOkresRozliczeniowyRok
        '
        Me.lblOkresRozliczeniowyRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkresRozliczeniowyRok.Location = New System.Drawing.Point(235, 17)
        Me.lblOkresRozliczeniowyRok.Name = "lblOkresRozliczeniowyRok"
        Me.lblOkresRozliczeniowyRok.Size = New System.Drawing.Size(60, 16)
        Me.lblOkresRozliczeniowyRok.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(330, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Wymiar czasu pracy:"
        '
        'lblWymiarCzasuPracy
        '
        Me.lblWymiarCzasuPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWymiarCzasuPracy.Location = New System.Drawing.Point(460, 17)
        Me.lblWymiarCzasuPracy.Name = "lblWymiarCzasuPracy"
        Me.lblWymiarCzasuPracy.Size = New System.Drawing.Size(120, 16)
        Me.lblWymiarCzasuPracy.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.lblWartość1)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe1)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe1)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach1)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych1)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych1)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania1)
        Me.GroupBox2.Controls.Add(Me.lblWartość2)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe2)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe2)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach2)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych2)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych2)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania2)
        Me.GroupBox2.Controls.Add(Me.lblWartość3)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe3)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe3)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach3)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych3)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych3)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania3)
        Me.GroupBox2.Controls.Add(Me.lblWartość4)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe4)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe4)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach4)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych4)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych4)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania4)
        Me.GroupBox2.Controls.Add(Me.lblWartość5)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe5)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe5)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach5)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych5)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych5)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania5)
        Me.GroupBox2.Controls.Add(Me.lblWartość6)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe6)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe6)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach6)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych6)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych6)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania6)
        Me.GroupBox2.Controls.Add(Me.lblWartość7)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe7)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe7)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach7)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych7)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych7)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania7)
        Me.GroupBox2.Controls.Add(Me.lblWartość8)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe8)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe8)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach8)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych8)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych8)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania8)
        Me.GroupBox2.Controls.Add(Me.lblWartość9)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe9)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe9)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach9)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych9)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych9)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania9)
        Me.GroupBox2.Controls.Add(Me.lblWartość10)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe10)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe10)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach10)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych10)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych10)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania10)
        Me.GroupBox2.Controls.Add(Me.lblWartość11)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieZasiłowe11)
        Me.GroupBox2.Controls.Add(Me.lblPotrącenieNiezasiłkowe11)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzeniePoPotrąceniach11)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaSpołecznych11)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnych11)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaOpodatkowania11)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.lblIlośćDniChoroby)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.lblIlośćGodzinNieobecności)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzenieZasadnicze)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(966, 256)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Składniki LP"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(320, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Wartość"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(411, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 30)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Potrącenie zasiłkowe"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(502, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 30)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Potrącenie niezasiłkowe"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(593, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 30)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Wartość po potrąceniach"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(684, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 30)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Podstawa ub. społecznych"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(775, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 30)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Podstawa ub. zdrowotnych"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(866, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 30)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Podstawa opodatkowania"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(305, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Wynagrodzenie zasadnicze - potrącane"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(305, 16)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Wynagrodzenie zasadnicze - niepotrącane"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(305, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Premie - potrącane"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(305, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Premie w kwocie stałej - niepotrącane"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(305, 16)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Inne składniki wynagrodzeń - potrącane"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 124)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(305, 16)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Inne składniki wynagrodzeń - niepotrącane"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(305, 16)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Inne składniki LP - tylko oskładkowane"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 156)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(305, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Inne składniki LP - tylko opodatkowane"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 172)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(305, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Inne składniki LP - oskładk. i opodatk."
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 188)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(305, 16)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Wynagrodzenie za 31 dzień pracy"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 208)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(305, 16)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "RAZEM:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość1
        '
        Me.lblWartość1.Location = New System.Drawing.Point(320, 44)
        Me.lblWartość1.Name = "lblWartość1"
        Me.lblWartość1.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość1.TabIndex = 18
        Me.lblWartość1.Text = "0,00"
        Me.lblWartość1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe1
        '
        Me.lblPotrącenieZasiłowe1.Location = New System.Drawing.Point(411, 44)
        Me.lblPotrącenieZasiłowe1.Name = "lblPotrącenieZasiłowe1"
        Me.lblPotrącenieZasiłowe1.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe1.TabIndex = 19
        Me.lblPotrącenieZasiłowe1.Text = "0,00"
        Me.lblPotrącenieZasiłowe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe1
        '
        Me.lblPotrącenieNiezasiłkowe1.Location = New System.Drawing.Point(502, 44)
        Me.lblPotrącenieNiezasiłkowe1.Name = "lblPotrącenieNiezasiłkowe1"
        Me.lblPotrącenieNiezasiłkowe1.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe1.TabIndex = 20
        Me.lblPotrącenieNiezasiłkowe1.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach1
        '
        Me.lblWynagrodzeniePoPotrąceniach1.Location = New System.Drawing.Point(593, 44)
        Me.lblWynagrodzeniePoPotrąceniach1.Name = "lblWynagrodzeniePoPotrąceniach1"
        Me.lblWynagrodzeniePoPotrąceniach1.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach1.TabIndex = 21
        Me.lblWynagrodzeniePoPotrąceniach1.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych1
        '
        Me.lblPodstawaSpołecznych1.Location = New System.Drawing.Point(684, 44)
        Me.lblPodstawaSpołecznych1.Name = "lblPodstawaSpołecznych1"
        Me.lblPodstawaSpołecznych1.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych1.TabIndex = 22
        Me.lblPodstawaSpołecznych1.Text = "0,00"
        Me.lblPodstawaSpołecznych1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych1
        '
        Me.lblPodstawaZdrowotnych1.Location = New System.Drawing.Point(775, 44)
        Me.lblPodstawaZdrowotnych1.Name = "lblPodstawaZdrowotnych1"
        Me.lblPodstawaZdrowotnych1.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych1.TabIndex = 23
        Me.lblPodstawaZdrowotnych1.Text = "0,00"
        Me.lblPodstawaZdrowotnych1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania1
        '
        Me.lblPodstawaOpodatkowania1.Location = New System.Drawing.Point(866, 44)
        Me.lblPodstawaOpodatkowania1.Name = "lblPodstawaOpodatkowania1"
        Me.lblPodstawaOpodatkowania1.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania1.TabIndex = 24
        Me.lblPodstawaOpodatkowania1.Text = "0,00"
        Me.lblPodstawaOpodatkowania1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość2
        '
        Me.lblWartość2.Location = New System.Drawing.Point(320, 60)
        Me.lblWartość2.Name = "lblWartość2"
        Me.lblWartość2.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość2.TabIndex = 25
        Me.lblWartość2.Text = "0,00"
        Me.lblWartość2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe2
        '
        Me.lblPotrącenieZasiłowe2.Location = New System.Drawing.Point(411, 60)
        Me.lblPotrącenieZasiłowe2.Name = "lblPotrącenieZasiłowe2"
        Me.lblPotrącenieZasiłowe2.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe2.TabIndex = 26
        Me.lblPotrącenieZasiłowe2.Text = "0,00"
        Me.lblPotrącenieZasiłowe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe2
        '
        Me.lblPotrącenieNiezasiłkowe2.Location = New System.Drawing.Point(502, 60)
        Me.lblPotrącenieNiezasiłkowe2.Name = "lblPotrącenieNiezasiłkowe2"
        Me.lblPotrącenieNiezasiłkowe2.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe2.TabIndex = 27
        Me.lblPotrącenieNiezasiłkowe2.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach2
        '
        Me.lblWynagrodzeniePoPotrąceniach2.Location = New System.Drawing.Point(593, 60)
        Me.lblWynagrodzeniePoPotrąceniach2.Name = "lblWynagrodzeniePoPotrąceniach2"
        Me.lblWynagrodzeniePoPotrąceniach2.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach2.TabIndex = 28
        Me.lblWynagrodzeniePoPotrąceniach2.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych2
        '
        Me.lblPodstawaSpołecznych2.Location = New System.Drawing.Point(684, 60)
        Me.lblPodstawaSpołecznych2.Name = "lblPodstawaSpołecznych2"
        Me.lblPodstawaSpołecznych2.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych2.TabIndex = 29
        Me.lblPodstawaSpołecznych2.Text = "0,00"
        Me.lblPodstawaSpołecznych2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych2
        '
        Me.lblPodstawaZdrowotnych2.Location = New System.Drawing.Point(775, 60)
        Me.lblPodstawaZdrowotnych2.Name = "lblPodstawaZdrowotnych2"
        Me.lblPodstawaZdrowotnych2.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych2.TabIndex = 30
        Me.lblPodstawaZdrowotnych2.Text = "0,00"
        Me.lblPodstawaZdrowotnych2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania2
        '
        Me.lblPodstawaOpodatkowania2.Location = New System.Drawing.Point(866, 60)
        Me.lblPodstawaOpodatkowania2.Name = "lblPodstawaOpodatkowania2"
        Me.lblPodstawaOpodatkowania2.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania2.TabIndex = 31
        Me.lblPodstawaOpodatkowania2.Text = "0,00"
        Me.lblPodstawaOpodatkowania2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość3
        '
        Me.lblWartość3.Location = New System.Drawing.Point(320, 76)
        Me.lblWartość3.Name = "lblWartość3"
        Me.lblWartość3.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość3.TabIndex = 32
        Me.lblWartość3.Text = "0,00"
        Me.lblWartość3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe3
        '
        Me.lblPotrącenieZasiłowe3.Location = New System.Drawing.Point(411, 76)
        Me.lblPotrącenieZasiłowe3.Name = "lblPotrącenieZasiłowe3"
        Me.lblPotrącenieZasiłowe3.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe3.TabIndex = 33
        Me.lblPotrącenieZasiłowe3.Text = "0,00"
        Me.lblPotrącenieZasiłowe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe3
        '
        Me.lblPotrącenieNiezasiłkowe3.Location = New System.Drawing.Point(502, 76)
        Me.lblPotrącenieNiezasiłkowe3.Name = "lblPotrącenieNiezasiłkowe3"
        Me.lblPotrącenieNiezasiłkowe3.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe3.TabIndex = 34
        Me.lblPotrącenieNiezasiłkowe3.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach3
        '
        Me.lblWynagrodzeniePoPotrąceniach3.Location = New System.Drawing.Point(593, 76)
        Me.lblWynagrodzeniePoPotrąceniach3.Name = "lblWynagrodzeniePoPotrąceniach3"
        Me.lblWynagrodzeniePoPotrąceniach3.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach3.TabIndex = 35
        Me.lblWynagrodzeniePoPotrąceniach3.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych3
        '
        Me.lblPodstawaSpołecznych3.Location = New System.Drawing.Point(684, 76)
        Me.lblPodstawaSpołecznych3.Name = "lblPodstawaSpołecznych3"
        Me.lblPodstawaSpołecznych3.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych3.TabIndex = 36
        Me.lblPodstawaSpołecznych3.Text = "0,00"
        Me.lblPodstawaSpołecznych3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych3
        '
        Me.lblPodstawaZdrowotnych3.Location = New System.Drawing.Point(775, 76)
        Me.lblPodstawaZdrowotnych3.Name = "lblPodstawaZdrowotnych3"
        Me.lblPodstawaZdrowotnych3.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych3.TabIndex = 37
        Me.lblPodstawaZdrowotnych3.Text = "0,00"
        Me.lblPodstawaZdrowotnych3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania3
        '
        Me.lblPodstawaOpodatkowania3.Location = New System.Drawing.Point(866, 76)
        Me.lblPodstawaOpodatkowania3.Name = "lblPodstawaOpodatkowania3"
        Me.lblPodstawaOpodatkowania3.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania3.TabIndex = 38
        Me.lblPodstawaOpodatkowania3.Text = "0,00"
        Me.lblPodstawaOpodatkowania3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość4
        '
        Me.lblWartość4.Location = New System.Drawing.Point(320, 92)
        Me.lblWartość4.Name = "lblWartość4"
        Me.lblWartość4.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość4.TabIndex = 39
        Me.lblWartość4.Text = "0,00"
        Me.lblWartość4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe4
        '
        Me.lblPotrącenieZasiłowe4.Location = New System.Drawing.Point(411, 92)
        Me.lblPotrącenieZasiłowe4.Name = "lblPotrącenieZasiłowe4"
        Me.lblPotrącenieZasiłowe4.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe4.TabIndex = 40
        Me.lblPotrącenieZasiłowe4.Text = "0,00"
        Me.lblPotrącenieZasiłowe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe4
        '
        Me.lblPotrącenieNiezasiłkowe4.Location = New System.Drawing.Point(502, 92)
        Me.lblPotrącenieNiezasiłkowe4.Name = "lblPotrącenieNiezasiłkowe4"
        Me.lblPotrącenieNiezasiłkowe4.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe4.TabIndex = 41
        Me.lblPotrącenieNiezasiłkowe4.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach4
        '
        Me.lblWynagrodzeniePoPotrąceniach4.Location = New System.Drawing.Point(593, 92)
        Me.lblWynagrodzeniePoPotrąceniach4.Name = "lblWynagrodzeniePoPotrąceniach4"
        Me.lblWynagrodzeniePoPotrąceniach4.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach4.TabIndex = 42
        Me.lblWynagrodzeniePoPotrąceniach4.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych4
        '
        Me.lblPodstawaSpołecznych4.Location = New System.Drawing.Point(684, 92)
        Me.lblPodstawaSpołecznych4.Name = "lblPodstawaSpołecznych4"
        Me.lblPodstawaSpołecznych4.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych4.TabIndex = 43
        Me.lblPodstawaSpołecznych4.Text = "0,00"
        Me.lblPodstawaSpołecznych4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych4
        '
        Me.lblPodstawaZdrowotnych4.Location = New System.Drawing.Point(775, 92)
        Me.lblPodstawaZdrowotnych4.Name = "lblPodstawaZdrowotnych4"
        Me.lblPodstawaZdrowotnych4.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych4.TabIndex = 44
        Me.lblPodstawaZdrowotnych4.Text = "0,00"
        Me.lblPodstawaZdrowotnych4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania4
        '
        Me.lblPodstawaOpodatkowania4.Location = New System.Drawing.Point(866, 92)
        Me.lblPodstawaOpodatkowania4.Name = "lblPodstawaOpodatkowania4"
        Me.lblPodstawaOpodatkowania4.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania4.TabIndex = 45
        Me.lblPodstawaOpodatkowania4.Text = "0,00"
        Me.lblPodstawaOpodatkowania4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość5
        '
        Me.lblWartość5.Location = New System.Drawing.Point(320, 108)
        Me.lblWartość5.Name = "lblWartość5"
        Me.lblWartość5.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość5.TabIndex = 46
        Me.lblWartość5.Text = "0,00"
        Me.lblWartość5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe5
        '
        Me.lblPotrącenieZasiłowe5.Location = New System.Drawing.Point(411, 108)
        Me.lblPotrącenieZasiłowe5.Name = "lblPotrącenieZasiłowe5"
        Me.lblPotrącenieZasiłowe5.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe5.TabIndex = 47
        Me.lblPotrącenieZasiłowe5.Text = "0,00"
        Me.lblPotrącenieZasiłowe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe5
        '
        Me.lblPotrącenieNiezasiłkowe5.Location = New System.Drawing.Point(502, 108)
        Me.lblPotrącenieNiezasiłkowe5.Name = "lblPotrącenieNiezasiłkowe5"
        Me.lblPotrącenieNiezasiłkowe5.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe5.TabIndex = 48
        Me.lblPotrącenieNiezasiłkowe5.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach5
        '
        Me.lblWynagrodzeniePoPotrąceniach5.Location = New System.Drawing.Point(593, 108)
        Me.lblWynagrodzeniePoPotrąceniach5.Name = "lblWynagrodzeniePoPotrąceniach5"
        Me.lblWynagrodzeniePoPotrąceniach5.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach5.TabIndex = 49
        Me.lblWynagrodzeniePoPotrąceniach5.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych5
        '
        Me.lblPodstawaSpołecznych5.Location = New System.Drawing.Point(684, 108)
        Me.lblPodstawaSpołecznych5.Name = "lblPodstawaSpołecznych5"
        Me.lblPodstawaSpołecznych5.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych5.TabIndex = 50
        Me.lblPodstawaSpołecznych5.Text = "0,00"
        Me.lblPodstawaSpołecznych5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych5
        '
        Me.lblPodstawaZdrowotnych5.Location = New System.Drawing.Point(775, 108)
        Me.lblPodstawaZdrowotnych5.Name = "lblPodstawaZdrowotnych5"
        Me.lblPodstawaZdrowotnych5.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych5.TabIndex = 51
        Me.lblPodstawaZdrowotnych5.Text = "0,00"
        Me.lblPodstawaZdrowotnych5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania5
        '
        Me.lblPodstawaOpodatkowania5.Location = New System.Drawing.Point(866, 108)
        Me.lblPodstawaOpodatkowania5.Name = "lblPodstawaOpodatkowania5"
        Me.lblPodstawaOpodatkowania5.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania5.TabIndex = 52
        Me.lblPodstawaOpodatkowania5.Text = "0,00"
        Me.lblPodstawaOpodatkowania5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość6
        '
        Me.lblWartość6.Location = New System.Drawing.Point(320, 124)
        Me.lblWartość6.Name = "lblWartość6"
        Me.lblWartość6.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość6.TabIndex = 53
        Me.lblWartość6.Text = "0,00"
        Me.lblWartość6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe6
        '
        Me.lblPotrącenieZasiłowe6.Location = New System.Drawing.Point(411, 124)
        Me.lblPotrącenieZasiłowe6.Name = "lblPotrącenieZasiłowe6"
        Me.lblPotrącenieZasiłowe6.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe6.TabIndex = 54
        Me.lblPotrącenieZasiłowe6.Text = "0,00"
        Me.lblPotrącenieZasiłowe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe6
        '
        Me.lblPotrącenieNiezasiłkowe6.Location = New System.Drawing.Point(502, 124)
        Me.lblPotrącenieNiezasiłkowe6.Name = "lblPotrącenieNiezasiłkowe6"
        Me.lblPotrącenieNiezasiłkowe6.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe6.TabIndex = 55
        Me.lblPotrącenieNiezasiłkowe6.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach6
        '
        Me.lblWynagrodzeniePoPotrąceniach6.Location = New System.Drawing.Point(593, 124)
        Me.lblWynagrodzeniePoPotrąceniach6.Name = "lblWynagrodzeniePoPotrąceniach6"
        Me.lblWynagrodzeniePoPotrąceniach6.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach6.TabIndex = 56
        Me.lblWynagrodzeniePoPotrąceniach6.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych6
        '
        Me.lblPodstawaSpołecznych6.Location = New System.Drawing.Point(684, 124)
        Me.lblPodstawaSpołecznych6.Name = "lblPodstawaSpołecznych6"
        Me.lblPodstawaSpołecznych6.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych6.TabIndex = 57
        Me.lblPodstawaSpołecznych6.Text = "0,00"
        Me.lblPodstawaSpołecznych6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych6
        '
        Me.lblPodstawaZdrowotnych6.Location = New System.Drawing.Point(775, 124)
        Me.lblPodstawaZdrowotnych6.Name = "lblPodstawaZdrowotnych6"
        Me.lblPodstawaZdrowotnych6.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych6.TabIndex = 58
        Me.lblPodstawaZdrowotnych6.Text = "0,00"
        Me.lblPodstawaZdrowotnych6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania6
        '
        Me.lblPodstawaOpodatkowania6.Location = New System.Drawing.Point(866, 124)
        Me.lblPodstawaOpodatkowania6.Name = "lblPodstawaOpodatkowania6"
        Me.lblPodstawaOpodatkowania6.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania6.TabIndex = 59
        Me.lblPodstawaOpodatkowania6.Text = "0,00"
        Me.lblPodstawaOpodatkowania6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość7
        '
        Me.lblWartość7.Location = New System.Drawing.Point(320, 140)
        Me.lblWartość7.Name = "lblWartość7"
        Me.lblWartość7.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość7.TabIndex = 60
        Me.lblWartość7.Text = "0,00"
        Me.lblWartość7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe7
        '
        Me.lblPotrącenieZasiłowe7.Location = New System.Drawing.Point(411, 140)
        Me.lblPotrącenieZasiłowe7.Name = "lblPotrącenieZasiłowe7"
        Me.lblPotrącenieZasiłowe7.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe7.TabIndex = 61
        Me.lblPotrącenieZasiłowe7.Text = "0,00"
        Me.lblPotrącenieZasiłowe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe7
        '
        Me.lblPotrącenieNiezasiłkowe7.Location = New System.Drawing.Point(502, 140)
        Me.lblPotrącenieNiezasiłkowe7.Name = "lblPotrącenieNiezasiłkowe7"
        Me.lblPotrącenieNiezasiłkowe7.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe7.TabIndex = 62
        Me.lblPotrącenieNiezasiłkowe7.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach7
        '
        Me.lblWynagrodzeniePoPotrąceniach7.Location = New System.Drawing.Point(593, 140)
        Me.lblWynagrodzeniePoPotrąceniach7.Name = "lblWynagrodzeniePoPotrąceniach7"
        Me.lblWynagrodzeniePoPotrąceniach7.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach7.TabIndex = 63
        Me.lblWynagrodzeniePoPotrąceniach7.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych7
        '
        Me.lblPodstawaSpołecznych7.Location = New System.Drawing.Point(684, 140)
        Me.lblPodstawaSpołecznych7.Name = "lblPodstawaSpołecznych7"
        Me.lblPodstawaSpołecznych7.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych7.TabIndex = 64
        Me.lblPodstawaSpołecznych7.Text = "0,00"
        Me.lblPodstawaSpołecznych7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych7
        '
        Me.lblPodstawaZdrowotnych7.Location = New System.Drawing.Point(775, 140)
        Me.lblPodstawaZdrowotnych7.Name = "lblPodstawaZdrowotnych7"
        Me.lblPodstawaZdrowotnych7.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych7.TabIndex = 65
        Me.lblPodstawaZdrowotnych7.Text = "0,00"
        Me.lblPodstawaZdrowotnych7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania7
        '
        Me.lblPodstawaOpodatkowania7.Location = New System.Drawing.Point(866, 140)
        Me.lblPodstawaOpodatkowania7.Name = "lblPodstawaOpodatkowania7"
        Me.lblPodstawaOpodatkowania7.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania7.TabIndex = 66
        Me.lblPodstawaOpodatkowania7.Text = "0,00"
        Me.lblPodstawaOpodatkowania7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość8
        '
        Me.lblWartość8.Location = New System.Drawing.Point(320, 156)
        Me.lblWartość8.Name = "lblWartość8"
        Me.lblWartość8.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość8.TabIndex = 67
        Me.lblWartość8.Text = "0,00"
        Me.lblWartość8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe8
        '
        Me.lblPotrącenieZasiłowe8.Location = New System.Drawing.Point(411, 156)
        Me.lblPotrącenieZasiłowe8.Name = "lblPotrącenieZasiłowe8"
        Me.lblPotrącenieZasiłowe8.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe8.TabIndex = 68
        Me.lblPotrącenieZasiłowe8.Text = "0,00"
        Me.lblPotrącenieZasiłowe8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe8
        '
        Me.lblPotrącenieNiezasiłkowe8.Location = New System.Drawing.Point(502, 156)
        Me.lblPotrącenieNiezasiłkowe8.Name = "lblPotrącenieNiezasiłkowe8"
        Me.lblPotrącenieNiezasiłkowe8.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe8.TabIndex = 69
        Me.lblPotrącenieNiezasiłkowe8.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach8
        '
        Me.lblWynagrodzeniePoPotrąceniach8.Location = New System.Drawing.Point(593, 156)
        Me.lblWynagrodzeniePoPotrąceniach8.Name = "lblWynagrodzeniePoPotrąceniach8"
        Me.lblWynagrodzeniePoPotrąceniach8.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach8.TabIndex = 70
        Me.lblWynagrodzeniePoPotrąceniach8.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych8
        '
        Me.lblPodstawaSpołecznych8.Location = New System.Drawing.Point(684, 156)
        Me.lblPodstawaSpołecznych8.Name = "lblPodstawaSpołecznych8"
        Me.lblPodstawaSpołecznych8.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych8.TabIndex = 71
        Me.lblPodstawaSpołecznych8.Text = "0,00"
        Me.lblPodstawaSpołecznych8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych8
        '
        Me.lblPodstawaZdrowotnych8.Location = New System.Drawing.Point(775, 156)
        Me.lblPodstawaZdrowotnych8.Name = "lblPodstawaZdrowotnych8"
        Me.lblPodstawaZdrowotnych8.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych8.TabIndex = 72
        Me.lblPodstawaZdrowotnych8.Text = "0,00"
        Me.lblPodstawaZdrowotnych8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania8
        '
        Me.lblPodstawaOpodatkowania8.Location = New System.Drawing.Point(866, 156)
        Me.lblPodstawaOpodatkowania8.Name = "lblPodstawaOpodatkowania8"
        Me.lblPodstawaOpodatkowania8.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania8.TabIndex = 73
        Me.lblPodstawaOpodatkowania8.Text = "0,00"
        Me.lblPodstawaOpodatkowania8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość9
        '
        Me.lblWartość9.Location = New System.Drawing.Point(320, 172)
        Me.lblWartość9.Name = "lblWartość9"
        Me.lblWartość9.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość9.TabIndex = 74
        Me.lblWartość9.Text = "0,00"
        Me.lblWartość9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe9
        '
        Me.lblPotrącenieZasiłowe9.Location = New System.Drawing.Point(411, 172)
        Me.lblPotrącenieZasiłowe9.Name = "lblPotrącenieZasiłowe9"
        Me.lblPotrącenieZasiłowe9.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe9.TabIndex = 75
        Me.lblPotrącenieZasiłowe9.Text = "0,00"
        Me.lblPotrącenieZasiłowe9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe9
        '
        Me.lblPotrącenieNiezasiłkowe9.Location = New System.Drawing.Point(502, 172)
        Me.lblPotrącenieNiezasiłkowe9.Name = "lblPotrącenieNiezasiłkowe9"
        Me.lblPotrącenieNiezasiłkowe9.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe9.TabIndex = 76
        Me.lblPotrącenieNiezasiłkowe9.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach9
        '
        Me.lblWynagrodzeniePoPotrąceniach9.Location = New System.Drawing.Point(593, 172)
        Me.lblWynagrodzeniePoPotrąceniach9.Name = "lblWynagrodzeniePoPotrąceniach9"
        Me.lblWynagrodzeniePoPotrąceniach9.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach9.TabIndex = 77
        Me.lblWynagrodzeniePoPotrąceniach9.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych9
        '
        Me.lblPodstawaSpołecznych9.Location = New System.Drawing.Point(684, 172)
        Me.lblPodstawaSpołecznych9.Name = "lblPodstawaSpołecznych9"
        Me.lblPodstawaSpołecznych9.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych9.TabIndex = 78
        Me.lblPodstawaSpołecznych9.Text = "0,00"
        Me.lblPodstawaSpołecznych9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych9
        '
        Me.lblPodstawaZdrowotnych9.Location = New System.Drawing.Point(775, 172)
        Me.lblPodstawaZdrowotnych9.Name = "lblPodstawaZdrowotnych9"
        Me.lblPodstawaZdrowotnych9.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych9.TabIndex = 79
        Me.lblPodstawaZdrowotnych9.Text = "0,00"
        Me.lblPodstawaZdrowotnych9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania9
        '
        Me.lblPodstawaOpodatkowania9.Location = New System.Drawing.Point(866, 172)
        Me.lblPodstawaOpodatkowania9.Name = "lblPodstawaOpodatkowania9"
        Me.lblPodstawaOpodatkowania9.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania9.TabIndex = 80
        Me.lblPodstawaOpodatkowania9.Text = "0,00"
        Me.lblPodstawaOpodatkowania9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość10
        '
        Me.lblWartość10.Location = New System.Drawing.Point(320, 188)
        Me.lblWartość10.Name = "lblWartość10"
        Me.lblWartość10.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość10.TabIndex = 81
        Me.lblWartość10.Text = "0,00"
        Me.lblWartość10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe10
        '
        Me.lblPotrącenieZasiłowe10.Location = New System.Drawing.Point(411, 188)
        Me.lblPotrącenieZasiłowe10.Name = "lblPotrącenieZasiłowe10"
        Me.lblPotrącenieZasiłowe10.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe10.TabIndex = 82
        Me.lblPotrącenieZasiłowe10.Text = "0,00"
        Me.lblPotrącenieZasiłowe10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe10
        '
        Me.lblPotrącenieNiezasiłkowe10.Location = New System.Drawing.Point(502, 188)
        Me.lblPotrącenieNiezasiłkowe10.Name = "lblPotrącenieNiezasiłkowe10"
        Me.lblPotrącenieNiezasiłkowe10.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe10.TabIndex = 83
        Me.lblPotrącenieNiezasiłkowe10.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach10
        '
        Me.lblWynagrodzeniePoPotrąceniach10.Location = New System.Drawing.Point(593, 188)
        Me.lblWynagrodzeniePoPotrąceniach10.Name = "lblWynagrodzeniePoPotrąceniach10"
        Me.lblWynagrodzeniePoPotrąceniach10.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach10.TabIndex = 84
        Me.lblWynagrodzeniePoPotrąceniach10.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych10
        '
        Me.lblPodstawaSpołecznych10.Location = New System.Drawing.Point(684, 188)
        Me.lblPodstawaSpołecznych10.Name = "lblPodstawaSpołecznych10"
        Me.lblPodstawaSpołecznych10.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych10.TabIndex = 85
        Me.lblPodstawaSpołecznych10.Text = "0,00"
        Me.lblPodstawaSpołecznych10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych10
        '
        Me.lblPodstawaZdrowotnych10.Location = New System.Drawing.Point(775, 188)
        Me.lblPodstawaZdrowotnych10.Name = "lblPodstawaZdrowotnych10"
        Me.lblPodstawaZdrowotnych10.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych10.TabIndex = 86
        Me.lblPodstawaZdrowotnych10.Text = "0,00"
        Me.lblPodstawaZdrowotnych10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania10
        '
        Me.lblPodstawaOpodatkowania10.Location = New System.Drawing.Point(866, 188)
        Me.lblPodstawaOpodatkowania10.Name = "lblPodstawaOpodatkowania10"
        Me.lblPodstawaOpodatkowania10.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania10.TabIndex = 87
        Me.lblPodstawaOpodatkowania10.Text = "0,00"
        Me.lblPodstawaOpodatkowania10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość11
        '
        Me.lblWartość11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWartość11.Location = New System.Drawing.Point(320, 208)
        Me.lblWartość11.Name = "lblWartość11"
        Me.lblWartość11.Size = New System.Drawing.Size(86, 16)
        Me.lblWartość11.TabIndex = 88
        Me.lblWartość11.Text = "0,00"
        Me.lblWartość11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe11
        '
        Me.lblPotrącenieZasiłowe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrącenieZasiłowe11.Location = New System.Drawing.Point(411, 208)
        Me.lblPotrącenieZasiłowe11.Name = "lblPotrącenieZasiłowe11"
        Me.lblPotrącenieZasiłowe11.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieZasiłowe11.TabIndex = 89
        Me.lblPotrącenieZasiłowe11.Text = "0,00"
        Me.lblPotrącenieZasiłowe11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieNiezasiłkowe11
        '
        Me.lblPotrącenieNiezasiłkowe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrącenieNiezasiłkowe11.Location = New System.Drawing.Point(502, 208)
        Me.lblPotrącenieNiezasiłkowe11.Name = "lblPotrącenieNiezasiłkowe11"
        Me.lblPotrącenieNiezasiłkowe11.Size = New System.Drawing.Size(86, 16)
        Me.lblPotrącenieNiezasiłkowe11.TabIndex = 90
        Me.lblPotrącenieNiezasiłkowe11.Text = "0,00"
        Me.lblPotrącenieNiezasiłkowe11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzeniePoPotrąceniach11
        '
        Me.lblWynagrodzeniePoPotrąceniach11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzeniePoPotrąceniach11.Location = New System.Drawing.Point(593, 208)
        Me.lblWynagrodzeniePoPotrąceniach11.Name = "lblWynagrodzeniePoPotrąceniach11"
        Me.lblWynagrodzeniePoPotrąceniach11.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzeniePoPotrąceniach11.TabIndex = 91
        Me.lblWynagrodzeniePoPotrąceniach11.Text = "0,00"
        Me.lblWynagrodzeniePoPotrąceniach11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaSpołecznych11
        '
        Me.lblPodstawaSpołecznych11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaSpołecznych11.Location = New System.Drawing.Point(684, 208)
        Me.lblPodstawaSpołecznych11.Name = "lblPodstawaSpołecznych11"
        Me.lblPodstawaSpołecznych11.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaSpołecznych11.TabIndex = 92
        Me.lblPodstawaSpołecznych11.Text = "0,00"
        Me.lblPodstawaSpołecznych11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnych11
        '
        Me.lblPodstawaZdrowotnych11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZdrowotnych11.Location = New System.Drawing.Point(775, 208)
        Me.lblPodstawaZdrowotnych11.Name = "lblPodstawaZdrowotnych11"
        Me.lblPodstawaZdrowotnych11.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaZdrowotnych11.TabIndex = 93
        Me.lblPodstawaZdrowotnych11.Text = "0,00"
        Me.lblPodstawaZdrowotnych11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaOpodatkowania11
        '
        Me.lblPodstawaOpodatkowania11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaOpodatkowania11.Location = New System.Drawing.Point(866, 208)
        Me.lblPodstawaOpodatkowania11.Name = "lblPodstawaOpodatkowania11"
        Me.lblPodstawaOpodatkowania11.Size = New System.Drawing.Size(86, 16)
        Me.lblPodstawaOpodatkowania11.TabIndex = 94
        Me.lblPodstawaOpodatkowania11.Text = "0,00"
        Me.lblPodstawaOpodatkowania11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 232)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(185, 16)
        Me.Label23.TabIndex = 95
        Me.Label23.Text = "Dni nieobecności (zasiłkowe):"
        '
        'lblIlośćDniChoroby
        '
        Me.lblIlośćDniChoroby.Location = New System.Drawing.Point(195, 232)
        Me.lblIlośćDniChoroby.Name = "lblIlośćDniChoroby"
        Me.lblIlośćDniChoroby.Size = New System.Drawing.Size(40, 16)
        Me.lblIlośćDniChoroby.TabIndex = 96
        Me.lblIlośćDniChoroby.Text = "0"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(260, 232)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(135, 16)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "Godziny nieobecności:"
        '
        'lblIlośćGodzinNieobecności
        '
        Me.lblIlośćGodzinNieobecności.Location = New System.Drawing.Point(395, 232)
        Me.lblIlośćGodzinNieobecności.Name = "lblIlośćGodzinNieobecności"
        Me.lblIlośćGodzinNieobecności.Size = New System.Drawing.Size(60, 16)
        Me.lblIlośćGodzinNieobecności.TabIndex = 98
        Me.lblIlośćGodzinNieobecności.Text = "0,00"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(560, 232)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(300, 16)
        Me.Label25.TabIndex = 99
        Me.Label25.Text = "Wynagrodzenie (po potrąceniach):"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWynagrodzenieZasadnicze
        '
        Me.lblWynagrodzenieZasadnicze.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieZasadnicze.Location = New System.Drawing.Point(866, 232)
        Me.lblWynagrodzenieZasadnicze.Name = "lblWynagrodzenieZasadnicze"
        Me.lblWynagrodzenieZasadnicze.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzenieZasadnicze.TabIndex = 100
        Me.lblWynagrodzenieZasadnicze.Text = "0,00"
        Me.lblWynagrodzenieZasadnicze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.lblWynagrodzenieChorobowe)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.lblDniWynagrodzeniaChorobowego80)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.lblDniWynagrodzeniaChorobowego100)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.lblZasiłekChorobowy)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.lblDniZasiłkuChorobowego70)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.lblDniZasiłkuChorobowego80)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.lblDniZasiłkuChorobowego100)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.lblZasiłekOpiekuńczy)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.lblDniZasiłkuOpiekuńczego)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 346)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(966, 74)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Świadczenia chorobowe"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(180, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Wynagrodzenie chorobowe:"
        '
        'lblWynagrodzenieChorobowe
        '
        Me.lblWynagrodzenieChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieChorobowe.Location = New System.Drawing.Point(195, 16)
        Me.lblWynagrodzenieChorobowe.Name = "lblWynagrodzenieChorobowe"
        Me.lblWynagrodzenieChorobowe.Size = New System.Drawing.Size(86, 16)
        Me.lblWynagrodzenieChorobowe.TabIndex = 1
        Me.lblWynagrodzenieChorobowe.Text = "0,00"
        Me.lblWynagrodzenieChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(440, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 16)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "dni 80%:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniWynagrodzeniaChorobowego80
        '
        Me.lblDniWynagrodzeniaChorobowego80.Location = New System.Drawing.Point(505, 16)
        Me.lblDniWynagrodzeniaChorobowego80.Name = "lblDniWynagrodzeniaChorobowego80"
        Me.lblDniWynagrodzeniaChorobowego80.Size = New System.Drawing.Size(40, 16)
        Me.lblDniWynagrodzeniaChorobowego80.TabIndex = 3
        Me.lblDniWynagrodzeniaChorobowego80.Text = "0"
        Me.lblDniWynagrodzeniaChorobowego80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(560, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 16)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "dni 100%:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniWynagrodzeniaChorobowego100
        '
        Me.lblDniWynagrodzeniaChorobowego100.Location = New System.Drawing.Point(625, 16)
        Me.lblDniWynagrodzeniaChorobowego100.Name = "lblDniWynagrodzeniaChorobowego100"
        Me.lblDniWynagrodzeniaChorobowego100.Size = New System.Drawing.Size(40, 16)
        Me.lblDniWynagrodzeniaChorobowego100.TabIndex = 5
        Me.lblDniWynagrodzeniaChorobowego100.Text = "0"
        Me.lblDniWynagrodzeniaChorobowego100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(10, 33)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(180, 16)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Zasiłek chorobowy:"
        '
        'lblZasiłekChorobowy
        '
        Me.lblZasiłekChorobowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZasiłekChorobowy.Location = New System.Drawing.Point(195, 33)
        Me.lblZasiłekChorobowy.Name = "lblZasiłekChorobowy"
        Me.lblZasiłekChorobowy.Size = New System.Drawing.Size(86, 16)
        Me.lblZasiłekChorobowy.TabIndex = 7
        Me.lblZasiłekChorobowy.Text = "0,00"
        Me.lblZasiłekChorobowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(320, 33)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 16)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "dni 70%:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniZasiłkuChorobowego70
        '
        Me.lblDniZasiłkuChorobowego70.Location = New System.Drawing.Point(385, 33)
        Me.lblDniZasiłkuChorobowego70.Name = "lblDniZasiłkuChorobowego70"
        Me.lblDniZasiłkuChorobowego70.Size = New System.Drawing.Size(40, 16)
        Me.lblDniZasiłkuChorobowego70.TabIndex = 9
        Me.lblDniZasiłkuChorobowego70.Text = "0"
        Me.lblDniZasiłkuChorobowego70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(440, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 16)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "dni 80%:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniZasiłkuChorobowego80
        '
        Me.lblDniZasiłkuChorobowego80.Location = New System.Drawing.Point(505, 33)
        Me.lblDniZasiłkuChorobowego80.Name = "lblDniZasiłkuChorobowego80"
        Me.lblDniZasiłkuChorobowego80.Size = New System.Drawing.Size(40, 16)
        Me.lblDniZasiłkuChorobowego80.TabIndex = 11
        Me.lblDniZasiłkuChorobowego80.Text = "0"
        Me.lblDniZasiłkuChorobowego80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(560, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 16)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "dni 100%:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniZasiłkuChorobowego100
        '
        Me.lblDniZasiłkuChorobowego100.Location = New System.Drawing.Point(625, 33)
        Me.lblDniZasiłkuChorobowego100.Name = "lblDniZasiłkuChorobowego100"
        Me.lblDniZasiłkuChorobowego100.Size = New System.Drawing.Size(40, 16)
        Me.lblDniZasiłkuChorobowego100.TabIndex = 13
        Me.lblDniZasiłkuChorobowego100.Text = "0"
        Me.lblDniZasiłkuChorobowego100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 50)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(180, 16)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Zasiłek opiekuńczy:"
        '
        'lblZasiłekOpiekuńczy
        '
        Me.lblZasiłekOpiekuńczy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZasiłekOpiekuńczy.Location = New System.Drawing.Point(195, 50)
        Me.lblZasiłekOpiekuńczy.Name = "lblZasiłekOpiekuńczy"
        Me.lblZasiłekOpiekuńczy.Size = New System.Drawing.Size(86, 16)
        Me.lblZasiłekOpiekuńczy.TabIndex = 15
        Me.lblZasiłekOpiekuńczy.Text = "0,00"
        Me.lblZasiłekOpiekuńczy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(440, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 16)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "dni 80%:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDniZasiłkuOpiekuńczego
        '
        Me.lblDniZasiłkuOpiekuńczego.Location = New System.Drawing.Point(505, 50)
        Me.lblDniZasiłkuOpiekuńczego.Name = "lblDniZasiłkuOpiekuńczego"
        Me.lblDniZasiłkuOpiekuńczego.Size = New System.Drawing.Size(40, 16)
        Me.lblDniZasiłkuOpiekuńczego.TabIndex = 17
        Me.lblDniZasiłkuOpiekuńczego.Text = "0"
        Me.lblDniZasiłkuOpiekuńczego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.lblPodstawaEmerytalnoRentowa)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.lblEmerytalne)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.lblRentowe)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.lblPodstawaChorobowa)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.lblChorobowe)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.lblSumaSpolecznego)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.lblPodstawaZdrowotnego)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.lblZdrowotne)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.lblKUP)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.lblDochód)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.lblPodatekDochodowy)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.lblZdrowotneOdliczane)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.lblZaliczka)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.lblWynagrodzenieNetto)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.lblKwotaDoWypłaty)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 424)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(480, 286)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pracownik"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(340, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Podstawa ubezpieczeń emerytalno-rentowych"
        '
        'lblPodstawaEmerytalnoRentowa
        '
        Me.lblPodstawaEmerytalnoRentowa.Location = New System.Drawing.Point(360, 16)
        Me.lblPodstawaEmerytalnoRentowa.Name = "lblPodstawaEmerytalnoRentowa"
        Me.lblPodstawaEmerytalnoRentowa.Size = New System.Drawing.Size(100, 16)
        Me.lblPodstawaEmerytalnoRentowa.TabIndex = 1
        Me.lblPodstawaEmerytalnoRentowa.Text = "0,00"
        Me.lblPodstawaEmerytalnoRentowa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(10, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(340, 16)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Ubezpieczenie emerytalne 9,76%"
        '
        'lblEmerytalne
        '
        Me.lblEmerytalne.Location = New System.Drawing.Point(360, 32)
        Me.lblEmerytalne.Name = "lblEmerytalne"
        Me.lblEmerytalne.Size = New System.Drawing.Size(100, 16)
        Me.lblEmerytalne.TabIndex = 3
        Me.lblEmerytalne.Text = "0,00"
        Me.lblEmerytalne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(10, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(340, 16)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Ubezpieczenie rentowe 1,5%"
        '
        'lblRentowe
        '
        Me.lblRentowe.Location = New System.Drawing.Point(360, 48)
        Me.lblRentowe.Name = "lblRentowe"
        Me.lblRentowe.Size = New System.Drawing.Size(100, 16)
        Me.lblRentowe.TabIndex = 5
        Me.lblRentowe.Text = "0,00"
        Me.lblRentowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(10, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(340, 16)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Podstawa ubezpieczenia chorobowego"
        '
        'lblPodstawaChorobowa
        '
        Me.lblPodstawaChorobowa.Location = New System.Drawing.Point(360, 64)
        Me.lblPodstawaChorobowa.Name = "lblPodstawaChorobowa"
        Me.lblPodstawaChorobowa.Size = New System.Drawing.Size(100, 16)
        Me.lblPodstawaChorobowa.TabIndex = 7
        Me.lblPodstawaChorobowa.Text = "0,00"
        Me.lblPodstawaChorobowa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(10, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(340, 16)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "Ubezpieczenie chorobowe 2,45%"
        '
        'lblChorobowe
        '
        Me.lblChorobowe.Location = New System.Drawing.Point(360, 80)
        Me.lblChorobowe.Name = "lblChorobowe"
        Me.lblChorobowe.Size = New System.Drawing.Size(100, 16)
        Me.lblChorobowe.TabIndex = 9
        Me.lblChorobowe.Text = "0,00"
        Me.lblChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(10, 96)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(340, 16)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "Suma ubezpieczeń społecznych"
        '
        'lblSumaSpolecznego
        '
        Me.lblSumaSpolecznego.Location = New System.Drawing.Point(360, 96)
        Me.lblSumaSpolecznego.Name = "lblSumaSpolecznego"
        Me.lblSumaSpolecznego.Size = New System.Drawing.Size(100, 16)
        Me.lblSumaSpolecznego.TabIndex = 11
        Me.lblSumaSpolecznego.Text = "0,00"
        Me.lblSumaSpolecznego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 118)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(340, 16)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Podstawa ubezpieczenia zdrowotnego"
        '
        'lblPodstawaZdrowotnego
        '
        Me.lblPodstawaZdrowotnego.Location = New System.Drawing.Point(360, 118)
        Me.lblPodstawaZdrowotnego.Name = "lblPodstawaZdrowotnego"
        Me.lblPodstawaZdrowotnego.Size = New System.Drawing.Size(100, 16)
        Me.lblPodstawaZdrowotnego.TabIndex = 13
        Me.lblPodstawaZdrowotnego.Text = "0,00"
        Me.lblPodstawaZdrowotnego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(10, 134)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(340, 16)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "Ubezpieczenie zdrowotne 9%"
        '
        'lblZdrowotne
        '
        Me.lblZdrowotne.Location = New System.Drawing.Point(360, 134)
        Me.lblZdrowotne.Name = "lblZdrowotne"
        Me.lblZdrowotne.Size = New System.Drawing.Size(100, 16)
        Me.lblZdrowotne.TabIndex = 15
        Me.lblZdrowotne.Text = "0,00"
        Me.lblZdrowotne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 156)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(340, 16)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "Koszty uzyskania przychodu"
        '
        'lblKUP
        '
        Me.lblKUP.Location = New System.Drawing.Point(360, 156)
        Me.lblKUP.Name = "lblKUP"
        Me.lblKUP.Size = New System.Drawing.Size(100, 16)
        Me.lblKUP.TabIndex = 17
        Me.lblKUP.Text = "0,00"
        Me.lblKUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 172)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(340, 16)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Dochód"
        '
        'lblDochód
        '
        Me.lblDochód.Location = New System.Drawing.Point(360, 172)
        Me.lblDochód.Name = "lblDochód"
        Me.lblDochód.Size = New System.Drawing.Size(100, 16)
        Me.lblDochód.TabIndex = 19
        Me.lblDochód.Text = "0,00"
        Me.lblDochód.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 188)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(340, 16)
        Me.Label45.TabIndex = 20
        Me.Label45.Text = "Podatek dochodowy"
        '
        'lblPodatekDochodowy
        '
        Me.lblPodatekDochodowy.Location = New System.Drawing.Point(360, 188)
        Me.lblPodatekDochodowy.Name = "lblPodatekDochodowy"
        Me.lblPodatekDochodowy.Size = New System.Drawing.Size(100, 16)
        Me.lblPodatekDochodowy.TabIndex = 21
        Me.lblPodatekDochodowy.Text = "0,00"
        Me.lblPodatekDochodowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 204)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(340, 16)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "Ubezpieczenie zdrowotne odliczane 7,75%"
        '
        'lblZdrowotneOdliczane
        '
        Me.lblZdrowotneOdliczane.Location = New System.Drawing.Point(360, 204)
        Me.lblZdrowotneOdliczane.Name = "lblZdrowotneOdliczane"
        Me.lblZdrowotneOdliczane.Size = New System.Drawing.Size(100, 16)
        Me.lblZdrowotneOdliczane.TabIndex = 23
        Me.lblZdrowotneOdliczane.Text = "0,00"
        Me.lblZdrowotneOdliczane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 220)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(340, 16)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "Zaliczka na podatek dochodowy"
        '
        'lblZaliczka
        '
        Me.lblZaliczka.Location = New System.Drawing.Point(360, 220)
        Me.lblZaliczka.Name = "lblZaliczka"
        Me.lblZaliczka.Size = New System.Drawing.Size(100, 16)
        Me.lblZaliczka.TabIndex = 25
        Me.lblZaliczka.Text = "0,00"
        Me.lblZaliczka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(10, 242)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(340, 16)
        Me.Label48.TabIndex = 26
        Me.Label48.Text = "Wynagrodzenie netto"
        '
        'lblWynagrodzenieNetto
        '
        Me.lblWynagrodzenieNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieNetto.Location = New System.Drawing.Point(360, 242)
        Me.lblWynagrodzenieNetto.Name = "lblWynagrodzenieNetto"
        Me.lblWynagrodzenieNetto.Size = New System.Drawing.Size(100, 16)
        Me.lblWynagrodzenieNetto.TabIndex = 27
        Me.lblWynagrodzenieNetto.Text = "0,00"
        Me.lblWynagrodzenieNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(10, 258)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(340, 16)
        Me.Label49.TabIndex = 28
        Me.Label49.Text = "Kwota do wypłaty"
        '
        'lblKwotaDoWypłaty
        '
        Me.lblKwotaDoWypłaty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKwotaDoWypłaty.Location = New System.Drawing.Point(360, 258)
        Me.lblKwotaDoWypłaty.Name = "lblKwotaDoWypłaty"
        Me.lblKwotaDoWypłaty.Size = New System.Drawing.Size(100, 16)
        Me.lblKwotaDoWypłaty.TabIndex = 29
        Me.lblKwotaDoWypłaty.Text = "0,00"
        Me.lblKwotaDoWypłaty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaERPracodawcy)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.lblEmerytalnePracod)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.lblRentowePracod)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaWypadkowego)
        Me.GroupBox5.Controls.Add(Me.lblWypadkoweTekst)
        Me.GroupBox5.Controls.Add(Me.lblWypadkowe)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.lblSumaSpołecznychPracod)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.lblPodstawaFunduszy)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.lblFunduszPracy)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.lblFGŚP)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.lblSumaFunduszy)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.lblBruttoKoszty)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.lblWynagrodzenieChoroboweKoszty)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.lblNarzutRazem)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.lblKosztyRazem)
        Me.GroupBox5.Location = New System.Drawing.Point(498, 424)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(480, 286)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pracodawca"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(340, 16)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Podstawa ubezpieczeń emerytalno-rentowych"
        '
        'lblPodstawaERPracodawcy
        '
        Me.lblPodstawaERPracodawcy.Location = New System.Drawing.Point(360, 16)
        Me.lblPodstawaERPracodawcy.Name = "lblPodstawaERPracodawcy"
        Me.lblPodstawaERPracodawcy.Size = New System.Drawing.Size(100, 16)
        Me.lblPodstawaERPracodawcy.TabIndex = 1
        Me.lblPodstawaERPracodawcy.Text = "0,00"
        Me.lblPodstawaERPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(340, 16)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Ubezpieczenie emerytalne 9,76%"
        '
        'lblEmerytalnePracod
        '
        Me.lblEmerytalnePracod.Location = New System.Drawing.Point(360, 32)
        Me.lblEmerytalnePracod.Name = "lblEmerytalnePracod"
        Me.lblEmerytalnePracod.Size = New System.Drawing.Size(100, 16)
        Me.lblEmerytalnePracod.TabIndex = 3
        Me.lblEmerytalnePracod.Text = "0,00"
        Me.lblEmerytalnePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(10, 48)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(340, 16)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Ubezpieczenie rentowe 6,5%"
        '
        'lblRentowePracod
        '
        Me.lblRentowePracod.Location = New System.Drawing.Point(360, 48)
        Me.lblRentowePracod.Name = "lblRentowePracod"
        Me.lblRentowePracod.Size = New System.Drawing.Size(100, 16)
        Me.lblRentowePracod.TabIndex = 5
        Me.lblRentowePracod.Text = "0,00"
        Me.lblRentowePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(10, 64)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(340, 16)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Podstawa ubezpieczenia wypadkowego"
        '
        'lblPodstawaWypadkowego
        '
        Me.lblPodstawaWypadkowego.Location = New System.Drawing.Point(360, 64)
        Me.lblPodstawaWypadkowego.Name = "lblPodstawaWypadkowego"
        Me.lblPodstawaWypadkowego.Size = New System.Drawing.Size(100, 16)
        Me.lblPodstawaWypadkowego.TabIndex = 7
        Me.lblPodstawaWypadkowego.Text = "0,00"
        Me.lblPodstawaWypadkowego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkoweTekst
        '
        Me.lblWypadkoweTekst.Location = New System.Drawing.Point(10, 80)
        Me.lblWypadkoweTekst.Name = "lblWypadkoweTekst"
        Me.lblWypadkoweTekst.Size = New System.Drawing.Size(340, 16)
        Me.lblWypadkoweTekst.TabIndex = 8
        Me.lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe"
        '
        'lblWypadkowe
        '
        Me.lblWypadkowe.Location = New System.Drawing.Point(360, 80)
        Me.lblWypadkowe.Name = "lblWypadkowe"
        Me.lblWypadkowe.Size = New System.Drawing.Size(100, 16)
        Me.lblWypadkowe.TabIndex = 9
        Me.lblWypadkowe.Text = "0,00"
        Me.lblWypadkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(10, 96)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(340, 16)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "Suma ubezpieczeń społecznych"
        '
        'lblSumaSpołecznychPracod
        '
        Me.lblSumaSpołecznychPracod.Location = New System.Drawing.Point(360, 96)
        Me.lblSumaSpołecznychPracod.Name = "lblSumaSpołecznychPracod"
        Me.lblSumaSpołecznychPracod.Size = New System.Drawing.Size(100, 16)
        Me.lblSumaSpołecznychPracod.TabIndex = 11
        Me.lblSumaSpołecznychPracod.Text = "0,00"
        Me.lblSumaSpołecznychPracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(10, 118)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(340, 16)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "Podstawa funduszy"
        '
        'lblPodstawaFunduszy
        '
        Me.lblPodstawaFunduszy.Location = New System.Drawing.Point(360, 118)
        Me.lblPodstawaFunduszy.Name = "lblPodstawaFunduszy"
        Me.lblPodstawaFunduszy.Size = New System.Drawing.Size(100, 16)
        Me.lblPodstawaFunduszy.TabIndex = 13
        Me.lblPodstawaFunduszy.Text = "0,00"
        Me.lblPodstawaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(10, 134)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(340, 16)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "Fundusz Pracy 2,45%"
        '
        'lblFunduszPracy
        '
        Me.lblFunduszPracy.Location = New System.Drawing.Point(360, 134)
        Me.lblFunduszPracy.Name = "lblFunduszPracy"
        Me.lblFunduszPracy.Size = New System.Drawing.Size(100, 16)
        Me.lblFunduszPracy.TabIndex = 15
        Me.lblFunduszPracy.Text = "0,00"
        Me.lblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(10, 150)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(340, 16)
        Me.Label57.TabIndex = 16
        Me.Label57.Text = "Fundusz Gw. Św. Pracowniczych 0,1%"
        '
        'lblFGŚP
        '
        Me.lblFGŚP.Location = New System.Drawing.Point(360, 150)
        Me.lblFGŚP.Name = "lblFGŚP"
        Me.lblFGŚP.Size = New System.Drawing.Size(100, 16)
        Me.lblFGŚP.TabIndex = 17
        Me.lblFGŚP.Text = "0,00"
        Me.lblFGŚP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(10, 166)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(340, 16)
        Me.Label58.TabIndex = 18
        Me.Label58.Text = "Suma funduszy"
        '
        'lblSumaFunduszy
        '
        Me.lblSumaFunduszy.Location = New System.Drawing.Point(360, 166)
        Me.lblSumaFunduszy.Name = "lblSumaFunduszy"
        Me.lblSumaFunduszy.Size = New System.Drawing.Size(100, 16)
        Me.lblSumaFunduszy.TabIndex = 19
        Me.lblSumaFunduszy.Text = "0,00"
        Me.lblSumaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(10, 188)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(340, 16)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Wynagrodzenie zasadnicze"
        '
        'lblBruttoKoszty
        '
        Me.lblBruttoKoszty.Location = New System.Drawing.Point(360, 188)
        Me.lblBruttoKoszty.Name = "lblBruttoKoszty"
        Me.lblBruttoKoszty.Size = New System.Drawing.Size(100, 16)
        Me.lblBruttoKoszty.TabIndex = 21
        Me.lblBruttoKoszty.Text = "0,00"
        Me.lblBruttoKoszty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(10, 204)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(340, 16)
        Me.Label60.TabIndex = 22
        Me.Label60.Text = "Wynagrodzenie chorobowe"
        '
        'lblWynagrodzenieChoroboweKoszty
        '
        Me.lblWynagrodzenieChoroboweKoszty.Location = New System.Drawing.Point(360, 204)
        Me.lblWynagrodzenieChoroboweKoszty.Name = "lblWynagrodzenieChoroboweKoszty"
        Me.lblWynagrodzenieChoroboweKoszty.Size = New System.Drawing.Size(100, 16)
        Me.lblWynagrodzenieChoroboweKoszty.TabIndex = 23
        Me.lblWynagrodzenieChoroboweKoszty.Text = "0,00"
        Me.lblWynagrodzenieChoroboweKoszty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(10, 220)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(340, 16)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "Narzut ZUS"
        '
        'lblNarzutRazem
        '
        Me.lblNarzutRazem.Location = New System.Drawing.Point(360, 220)
        Me.lblNarzutRazem.Name = "lblNarzutRazem"
        Me.lblNarzutRazem.Size = New System.Drawing.Size(100, 16)
        Me.lblNarzutRazem.TabIndex = 25
        Me.lblNarzutRazem.Text = "0,00"
        Me.lblNarzutRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(10, 242)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(340, 16)
        Me.Label62.TabIndex = 26
        Me.Label62.Text = "Suma kosztów pracodawcy"
        '
        'lblKosztyRazem
        '
        Me.lblKosztyRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKosztyRazem.Location = New System.Drawing.Point(360, 242)
        Me.lblKosztyRazem.Name = "lblKosztyRazem"
        Me.lblKosztyRazem.Size = New System.Drawing.Size(100, 16)
        Me.lblKosztyRazem.TabIndex = 27
        Me.lblKosztyRazem.Text = "0,00"
        Me.lblKosztyRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnZamknij
        '
        Me.btnZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZamknij.Location = New System.Drawing.Point(12, 720)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZamknij.TabIndex = 6
        Me.btnZamknij.Text = "Zamknij"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'btnDrukuj
        '
        Me.btnDrukuj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDrukuj.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnDrukuj.Location = New System.Drawing.Point(837, 720)
        Me.btnDrukuj.Name = "btnDrukuj"
        Me.btnDrukuj.Size = New System.Drawing.Size(141, 33)
        Me.btnDrukuj.TabIndex = 7
        Me.btnDrukuj.Text = "Drukuj"
        Me.btnDrukuj.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Wydruk LP"
        '
        'frmWydruk_LP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1000, 775)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.btnDrukuj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWydruk_LP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wydruk LP"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOkresRozliczeniowyMiesiąc As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOkresRozliczeniowyRok As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblWymiarCzasuPracy As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblWartość1 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe1 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe1 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach1 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych1 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych1 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania1 As System.Windows.Forms.Label
    Friend WithEvents lblWartość2 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe2 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe2 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych2 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania2 As System.Windows.Forms.Label
    Friend WithEvents lblWartość3 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe3 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe3 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych3 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania3 As System.Windows.Forms.Label
    Friend WithEvents lblWartość4 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe4 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe4 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych4 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania4 As System.Windows.Forms.Label
    Friend WithEvents lblWartość5 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe5 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe5 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych5 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania5 As System.Windows.Forms.Label
    Friend WithEvents lblWartość6 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe6 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe6 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych6 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania6 As System.Windows.Forms.Label
    Friend WithEvents lblWartość7 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe7 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe7 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych7 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania7 As System.Windows.Forms.Label
    Friend WithEvents lblWartość8 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe8 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe8 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych8 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania8 As System.Windows.Forms.Label
    Friend WithEvents lblWartość9 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe9 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe9 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych9 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania9 As System.Windows.Forms.Label
    Friend WithEvents lblWartość10 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe10 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe10 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach10 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych10 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych10 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania10 As System.Windows.Forms.Label
    Friend WithEvents lblWartość11 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe11 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieNiezasiłkowe11 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzeniePoPotrąceniach11 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaSpołecznych11 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnych11 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaOpodatkowania11 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDniChoroby As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćGodzinNieobecności As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenieZasadnicze As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenieChorobowe As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblDniWynagrodzeniaChorobowego80 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblDniWynagrodzeniaChorobowego100 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłekChorobowy As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblDniZasiłkuChorobowego70 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblDniZasiłkuChorobowego80 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblDniZasiłkuChorobowego100 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłekOpiekuńczy As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblDniZasiłkuOpiekuńczego As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaEmerytalnoRentowa As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblEmerytalne As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblRentowe As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaChorobowa As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblChorobowe As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblSumaSpolecznego As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnego As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblZdrowotne As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblKUP As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblDochód As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lblPodatekDochodowy As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblZdrowotneOdliczane As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents lblZaliczka As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenieNetto As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblKwotaDoWypłaty As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaERPracodawcy As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblEmerytalnePracod As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lblRentowePracod As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWypadkowego As System.Windows.Forms.Label
    Friend WithEvents lblWypadkoweTekst As System.Windows.Forms.Label
    Friend WithEvents lblWypadkowe As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lblSumaSpołecznychPracod As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaFunduszy As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblFunduszPracy As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblFGŚP As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lblSumaFunduszy As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblBruttoKoszty As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenieChoroboweKoszty As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblNarzutRazem As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblKosztyRazem As System.Windows.Forms.Label
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
    Friend WithEvents btnDrukuj As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
