<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSkładnkiRoczne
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
        Me.lblDataZatrudnieniaPracownikaText = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btnPrzepisz2 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.txtZasiłekPrzyjmowane1 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzeniePrzyjmowane1 = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblKomunikatIlośćDni = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblMiesięcy = New System.Windows.Forms.Label()
        Me.lblRok = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMiałPrzepracowaćRok = New System.Windows.Forms.TextBox()
        Me.txtPrzepracował = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnZmieńDniPracy = New System.Windows.Forms.Button()
        Me.rdbSkładnikiZmienne = New System.Windows.Forms.RadioButton()
        Me.rdbSkładnikiStałe = New System.Windows.Forms.RadioButton()
        Me.btnPrzepisz = New System.Windows.Forms.Button()
        Me.grbStałeMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.txtZasiłekUzupełniane1 = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzenieUzupełniane1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnWyzerujDane = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaZasiłekRoczne = New System.Windows.Forms.Label()
        Me.lblPodstawaWynagrodzenieRoczne = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grbProcentMiesiąc1 = New System.Windows.Forms.GroupBox()
        Me.nmrProcent1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grbStałeMiesiąc1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbProcentMiesiąc1.SuspendLayout()
        CType(Me.nmrProcent1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDataZatrudnieniaPracownikaText
        '
        Me.lblDataZatrudnieniaPracownikaText.AutoSize = True
        Me.lblDataZatrudnieniaPracownikaText.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblDataZatrudnieniaPracownikaText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDataZatrudnieniaPracownikaText.Location = New System.Drawing.Point(20, 55)
        Me.lblDataZatrudnieniaPracownikaText.Name = "lblDataZatrudnieniaPracownikaText"
        Me.lblDataZatrudnieniaPracownikaText.Size = New System.Drawing.Size(155, 15)
        Me.lblDataZatrudnieniaPracownikaText.TabIndex = 130
        Me.lblDataZatrudnieniaPracownikaText.Text = "Pracownik zatrudniony "
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox11.Controls.Add(Me.btnPrzepisz2)
        Me.GroupBox11.Controls.Add(Me.GroupBox15)
        Me.GroupBox11.Controls.Add(Me.GroupBox16)
        Me.GroupBox11.Location = New System.Drawing.Point(478, 81)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(256, 188)
        Me.GroupBox11.TabIndex = 139
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Składniki przyjmowane w kwotach wypłaconych"
        '
        'btnPrzepisz2
        '
        Me.btnPrzepisz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepisz2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepisz2.Location = New System.Drawing.Point(96, 65)
        Me.btnPrzepisz2.Name = "btnPrzepisz2"
        Me.btnPrzepisz2.Size = New System.Drawing.Size(64, 33)
        Me.btnPrzepisz2.TabIndex = 112
        Me.btnPrzepisz2.Text = "Przepisz"
        Me.btnPrzepisz2.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox15.Controls.Add(Me.txtZasiłekPrzyjmowane1)
        Me.GroupBox15.Controls.Add(Me.txtWynagrodzeniePrzyjmowane1)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(249, 32)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        '
        'txtZasiłekPrzyjmowane1
        '
        Me.txtZasiłekPrzyjmowane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekPrzyjmowane1.Location = New System.Drawing.Point(158, 9)
        Me.txtZasiłekPrzyjmowane1.MaxLength = 9
        Me.txtZasiłekPrzyjmowane1.Name = "txtZasiłekPrzyjmowane1"
        Me.txtZasiłekPrzyjmowane1.Size = New System.Drawing.Size(67, 20)
        Me.txtZasiłekPrzyjmowane1.TabIndex = 1
        Me.txtZasiłekPrzyjmowane1.Text = "0,00"
        Me.txtZasiłekPrzyjmowane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzeniePrzyjmowane1
        '
        Me.txtWynagrodzeniePrzyjmowane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzeniePrzyjmowane1.Location = New System.Drawing.Point(27, 9)
        Me.txtWynagrodzeniePrzyjmowane1.MaxLength = 9
        Me.txtWynagrodzeniePrzyjmowane1.Name = "txtWynagrodzeniePrzyjmowane1"
        Me.txtWynagrodzeniePrzyjmowane1.Size = New System.Drawing.Size(67, 20)
        Me.txtWynagrodzeniePrzyjmowane1.TabIndex = 0
        Me.txtWynagrodzeniePrzyjmowane1.Text = "0,00"
        Me.txtWynagrodzeniePrzyjmowane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox16.Controls.Add(Me.Label8)
        Me.GroupBox16.Location = New System.Drawing.Point(1, 20)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(254, 43)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(247, 31)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Roczne składniki wynagrodzeń w kwocie brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       do wyn. chor.                  " & _
            "do zasiłku chor.    "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.lblKomunikatIlośćDni)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 188)
        Me.GroupBox1.TabIndex = 138
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dane roczne"
        '
        'lblKomunikatIlośćDni
        '
        Me.lblKomunikatIlośćDni.ForeColor = System.Drawing.Color.Red
        Me.lblKomunikatIlośćDni.Location = New System.Drawing.Point(299, 533)
        Me.lblKomunikatIlośćDni.Name = "lblKomunikatIlośćDni"
        Me.lblKomunikatIlośćDni.Size = New System.Drawing.Size(316, 30)
        Me.lblKomunikatIlośćDni.TabIndex = 113
        Me.lblKomunikatIlośćDni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.lblMiesięcy)
        Me.GroupBox7.Controls.Add(Me.lblRok)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 100)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox7.Size = New System.Drawing.Size(171, 32)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'lblMiesięcy
        '
        Me.lblMiesięcy.Location = New System.Drawing.Point(97, 8)
        Me.lblMiesięcy.Name = "lblMiesięcy"
        Me.lblMiesięcy.Size = New System.Drawing.Size(59, 21)
        Me.lblMiesięcy.TabIndex = 6
        Me.lblMiesięcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRok
        '
        Me.lblRok.Location = New System.Drawing.Point(4, 9)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(96, 16)
        Me.lblRok.TabIndex = 0
        Me.lblRok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(171, 43)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(100, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 31)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Ilość" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "miesięcy"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rok"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMiałPrzepracowaćRok
        '
        Me.txtMiałPrzepracowaćRok.Enabled = False
        Me.txtMiałPrzepracowaćRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMiałPrzepracowaćRok.Location = New System.Drawing.Point(122, 209)
        Me.txtMiałPrzepracowaćRok.MaxLength = 2
        Me.txtMiałPrzepracowaćRok.Name = "txtMiałPrzepracowaćRok"
        Me.txtMiałPrzepracowaćRok.Size = New System.Drawing.Size(30, 20)
        Me.txtMiałPrzepracowaćRok.TabIndex = 5
        Me.txtMiałPrzepracowaćRok.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrzepracował
        '
        Me.txtPrzepracował.Enabled = False
        Me.txtPrzepracował.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzepracował.Location = New System.Drawing.Point(122, 238)
        Me.txtPrzepracował.MaxLength = 3
        Me.txtPrzepracował.Name = "txtPrzepracował"
        Me.txtPrzepracował.Size = New System.Drawing.Size(30, 20)
        Me.txtPrzepracował.TabIndex = 0
        Me.txtPrzepracował.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Dni pracy:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Dni przepracowane:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.btnZmieńDniPracy)
        Me.GroupBox2.Controls.Add(Me.rdbSkładnikiZmienne)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtPrzepracował)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtMiałPrzepracowaćRok)
        Me.GroupBox2.Controls.Add(Me.rdbSkładnikiStałe)
        Me.GroupBox2.Controls.Add(Me.btnPrzepisz)
        Me.GroupBox2.Controls.Add(Me.grbStałeMiesiąc1)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(210, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 272)
        Me.GroupBox2.TabIndex = 132
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Składniki podlegające uzupełnieniu"
        '
        'btnZmieńDniPracy
        '
        Me.btnZmieńDniPracy.Enabled = False
        Me.btnZmieńDniPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZmieńDniPracy.Location = New System.Drawing.Point(174, 204)
        Me.btnZmieńDniPracy.Name = "btnZmieńDniPracy"
        Me.btnZmieńDniPracy.Size = New System.Drawing.Size(56, 33)
        Me.btnZmieńDniPracy.TabIndex = 115
        Me.btnZmieńDniPracy.Text = "Zmień" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "domyślne" &
    ""
        Me.btnZmieńDniPracy.UseVisualStyleBackColor = True
        '
        'rdbSkładnikiZmienne
        '
        Me.rdbSkładnikiZmienne.AutoSize = True
        Me.rdbSkładnikiZmienne.Location = New System.Drawing.Point(16, 171)
        Me.rdbSkładnikiZmienne.Name = "rdbSkładnikiZmienne"
        Me.rdbSkładnikiZmienne.Size = New System.Drawing.Size(233, 17)
        Me.rdbSkładnikiZmienne.TabIndex = 114
        Me.rdbSkładnikiZmienne.Text = "Uzupełnienie jak dla składników zmiennych"
        Me.rdbSkładnikiZmienne.UseVisualStyleBackColor = True
        '
        'rdbSkładnikiStałe
        '
        Me.rdbSkładnikiStałe.AutoSize = True
        Me.rdbSkładnikiStałe.Checked = True
        Me.rdbSkładnikiStałe.Location = New System.Drawing.Point(16, 148)
        Me.rdbSkładnikiStałe.Name = "rdbSkładnikiStałe"
        Me.rdbSkładnikiStałe.Size = New System.Drawing.Size(218, 17)
        Me.rdbSkładnikiStałe.TabIndex = 113
        Me.rdbSkładnikiStałe.TabStop = True
        Me.rdbSkładnikiStałe.Text = "Uzupełnienie jak dla składników stałych"
        Me.rdbSkładnikiStałe.UseVisualStyleBackColor = True
        '
        'btnPrzepisz
        '
        Me.btnPrzepisz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzepisz.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrzepisz.Location = New System.Drawing.Point(96, 65)
        Me.btnPrzepisz.Name = "btnPrzepisz"
        Me.btnPrzepisz.Size = New System.Drawing.Size(64, 33)
        Me.btnPrzepisz.TabIndex = 112
        Me.btnPrzepisz.Text = "Przepisz"
        Me.btnPrzepisz.UseVisualStyleBackColor = True
        '
        'grbStałeMiesiąc1
        '
        Me.grbStałeMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbStałeMiesiąc1.Controls.Add(Me.txtZasiłekUzupełniane1)
        Me.grbStałeMiesiąc1.Controls.Add(Me.txtWynagrodzenieUzupełniane1)
        Me.grbStałeMiesiąc1.Location = New System.Drawing.Point(4, 100)
        Me.grbStałeMiesiąc1.Name = "grbStałeMiesiąc1"
        Me.grbStałeMiesiąc1.Size = New System.Drawing.Size(249, 32)
        Me.grbStałeMiesiąc1.TabIndex = 2
        Me.grbStałeMiesiąc1.TabStop = False
        '
        'txtZasiłekUzupełniane1
        '
        Me.txtZasiłekUzupełniane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZasiłekUzupełniane1.Location = New System.Drawing.Point(156, 9)
        Me.txtZasiłekUzupełniane1.MaxLength = 9
        Me.txtZasiłekUzupełniane1.Name = "txtZasiłekUzupełniane1"
        Me.txtZasiłekUzupełniane1.Size = New System.Drawing.Size(67, 20)
        Me.txtZasiłekUzupełniane1.TabIndex = 1
        Me.txtZasiłekUzupełniane1.Text = "0,00"
        Me.txtZasiłekUzupełniane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzenieUzupełniane1
        '
        Me.txtWynagrodzenieUzupełniane1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieUzupełniane1.Location = New System.Drawing.Point(25, 8)
        Me.txtWynagrodzenieUzupełniane1.MaxLength = 9
        Me.txtWynagrodzenieUzupełniane1.Name = "txtWynagrodzenieUzupełniane1"
        Me.txtWynagrodzenieUzupełniane1.Size = New System.Drawing.Size(67, 20)
        Me.txtWynagrodzenieUzupełniane1.TabIndex = 0
        Me.txtWynagrodzenieUzupełniane1.Text = "0,00"
        Me.txtWynagrodzenieUzupełniane1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(1, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(254, 43)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 31)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Roczne składniki wynagrodzeń w kwocie brutto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  do wyn. chor.                 " & _
            "do zasiłku chor.    "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnWyzerujDane
        '
        Me.btnWyzerujDane.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWyzerujDane.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnWyzerujDane.Location = New System.Drawing.Point(885, 320)
        Me.btnWyzerujDane.Name = "btnWyzerujDane"
        Me.btnWyzerujDane.Size = New System.Drawing.Size(217, 33)
        Me.btnWyzerujDane.TabIndex = 136
        Me.btnWyzerujDane.Text = "Wyzeruj dane"
        Me.btnWyzerujDane.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox6.Controls.Add(Me.GroupBox32)
        Me.GroupBox6.Controls.Add(Me.GroupBox19)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox6.Location = New System.Drawing.Point(885, 81)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(217, 188)
        Me.GroupBox6.TabIndex = 135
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
        Me.Label111.Text = "Podstawa świadczeń chorobowych" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wynagrodzenia               " & _
            "     zasiłku"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox19.Controls.Add(Me.lblPodstawaZasiłekRoczne)
        Me.GroupBox19.Controls.Add(Me.lblPodstawaWynagrodzenieRoczne)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(208, 32)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        '
        'lblPodstawaZasiłekRoczne
        '
        Me.lblPodstawaZasiłekRoczne.Location = New System.Drawing.Point(115, 10)
        Me.lblPodstawaZasiłekRoczne.Name = "lblPodstawaZasiłekRoczne"
        Me.lblPodstawaZasiłekRoczne.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaZasiłekRoczne.TabIndex = 10
        Me.lblPodstawaZasiłekRoczne.Text = "0,00"
        Me.lblPodstawaZasiłekRoczne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWynagrodzenieRoczne
        '
        Me.lblPodstawaWynagrodzenieRoczne.Location = New System.Drawing.Point(22, 11)
        Me.lblPodstawaWynagrodzenieRoczne.Name = "lblPodstawaWynagrodzenieRoczne"
        Me.lblPodstawaWynagrodzenieRoczne.Size = New System.Drawing.Size(71, 20)
        Me.lblPodstawaWynagrodzenieRoczne.TabIndex = 9
        Me.lblPodstawaWynagrodzenieRoczne.Text = "0,00"
        Me.lblPodstawaWynagrodzenieRoczne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label84.Location = New System.Drawing.Point(887, 17)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(219, 26)
        Me.Label84.TabIndex = 134
        Me.Label84.Text = "Podstawa świadczeń" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(18, 320)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 129
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(18, 278)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 137
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox3.Controls.Add(Me.grbProcentMiesiąc1)
        Me.GroupBox3.Controls.Add(Me.GroupBox30)
        Me.GroupBox3.Location = New System.Drawing.Point(746, 81)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(127, 188)
        Me.GroupBox3.TabIndex = 133
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Składki ZUS"
        '
        'grbProcentMiesiąc1
        '
        Me.grbProcentMiesiąc1.BackColor = System.Drawing.SystemColors.Control
        Me.grbProcentMiesiąc1.Controls.Add(Me.nmrProcent1)
        Me.grbProcentMiesiąc1.Location = New System.Drawing.Point(4, 100)
        Me.grbProcentMiesiąc1.Name = "grbProcentMiesiąc1"
        Me.grbProcentMiesiąc1.Size = New System.Drawing.Size(117, 32)
        Me.grbProcentMiesiąc1.TabIndex = 2
        Me.grbProcentMiesiąc1.TabStop = False
        '
        'nmrProcent1
        '
        Me.nmrProcent1.DecimalPlaces = 2
        Me.nmrProcent1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrProcent1.Location = New System.Drawing.Point(25, 10)
        Me.nmrProcent1.Maximum = New Decimal(New Integer() {1371, 0, 0, 131072})
        Me.nmrProcent1.Name = "nmrProcent1"
        Me.nmrProcent1.Size = New System.Drawing.Size(66, 20)
        Me.nmrProcent1.TabIndex = 0
        Me.nmrProcent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrProcent1.Value = New Decimal(New Integer() {1371, 0, 0, 131072})
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox30.Controls.Add(Me.Label18)
        Me.GroupBox30.Location = New System.Drawing.Point(1, 20)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(185, 43)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(117, 31)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Procent składki"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(25, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(850, 28)
        Me.Label53.TabIndex = 131
        Me.Label53.Text = "Ustalenie podstawy świadczeń chorobowych ze składników rocznych"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSkładnkiRoczne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1120, 375)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblDataZatrudnieniaPracownikaText)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnWyzerujDane)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label53)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSkładnkiRoczne"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podstawa świadczeń chorobowych - składniki roczne"
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grbStałeMiesiąc1.ResumeLayout(False)
        Me.grbStałeMiesiąc1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grbProcentMiesiąc1.ResumeLayout(False)
        CType(Me.nmrProcent1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDataZatrudnieniaPracownikaText As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrzepisz2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekPrzyjmowane1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzeniePrzyjmowane1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblKomunikatIlośćDni As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMiesięcy As System.Windows.Forms.Label
    Friend WithEvents txtMiałPrzepracowaćRok As System.Windows.Forms.TextBox
    Friend WithEvents txtPrzepracował As System.Windows.Forms.TextBox
    Friend WithEvents lblRok As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrzepisz As System.Windows.Forms.Button
    Friend WithEvents grbStałeMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZasiłekUzupełniane1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzenieUzupełniane1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnWyzerujDane As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPodstawaZasiłekRoczne As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWynagrodzenieRoczne As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents btnObjaśnienia As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbProcentMiesiąc1 As System.Windows.Forms.GroupBox
    Friend WithEvents nmrProcent1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents rdbSkładnikiZmienne As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSkładnikiStałe As System.Windows.Forms.RadioButton
    Friend WithEvents btnZmieńDniPracy As System.Windows.Forms.Button
End Class
