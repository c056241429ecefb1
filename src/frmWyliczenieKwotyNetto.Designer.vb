<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWyliczenieKwotyNetto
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
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblPotrącenieOpiekuńczy = New System.Windows.Forms.Label()
        Me.lblPotrącenieZasiłowe10 = New System.Windows.Forms.Label()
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
        Me.lblWartośćOpiekuńczy = New System.Windows.Forms.Label()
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
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(183, 9)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(352, 28)
        Me.Label53.TabIndex = 116
        Me.Label53.Text = "Wyliczenie wynagrodzenia netto"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label71)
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
        Me.GroupBox1.Location = New System.Drawing.Point(23, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(639, 584)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(43, 493)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(368, 31)
        Me.Label20.TabIndex = 128
        Me.Label20.Text = "Zasiłek opiekuńczy:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 490)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 17)
        Me.Label19.TabIndex = 127
        Me.Label19.Text = "plus"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 402)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 17)
        Me.Label18.TabIndex = 126
        Me.Label18.Text = "plus"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 357)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 17)
        Me.Label17.TabIndex = 125
        Me.Label17.Text = "plus"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 312)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 17)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "plus"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 222)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 17)
        Me.Label10.TabIndex = 123
        Me.Label10.Text = "minus"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 17)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "minus"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 17)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "minus"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 446)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 17)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "plus"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 17)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "plus"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(43, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(368, 31)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "Wynagrodzenie netto:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(240, 543)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(171, 21)
        Me.Label71.TabIndex = 116
        Me.Label71.Text = "Kwota do wypłaty:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieOpiekuńczy)
        Me.GroupBox3.Controls.Add(Me.lblPotrącenieZasiłowe10)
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
        Me.GroupBox3.Size = New System.Drawing.Size(93, 578)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Per saldo"
        '
        'lblPotrącenieOpiekuńczy
        '
        Me.lblPotrącenieOpiekuńczy.Location = New System.Drawing.Point(13, 488)
        Me.lblPotrącenieOpiekuńczy.Name = "lblPotrącenieOpiekuńczy"
        Me.lblPotrącenieOpiekuńczy.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieOpiekuńczy.TabIndex = 13
        Me.lblPotrącenieOpiekuńczy.Text = "0,00"
        Me.lblPotrącenieOpiekuńczy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe10
        '
        Me.lblPotrącenieZasiłowe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrącenieZasiłowe10.Location = New System.Drawing.Point(13, 265)
        Me.lblPotrącenieZasiłowe10.Name = "lblPotrącenieZasiłowe10"
        Me.lblPotrącenieZasiłowe10.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe10.TabIndex = 12
        Me.lblPotrącenieZasiłowe10.Text = "0,00"
        Me.lblPotrącenieZasiłowe10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe11
        '
        Me.lblPotrącenieZasiłowe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrącenieZasiłowe11.Location = New System.Drawing.Point(13, 543)
        Me.lblPotrącenieZasiłowe11.Name = "lblPotrącenieZasiłowe11"
        Me.lblPotrącenieZasiłowe11.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe11.TabIndex = 9
        Me.lblPotrącenieZasiłowe11.Text = "0,00"
        Me.lblPotrącenieZasiłowe11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe9
        '
        Me.lblPotrącenieZasiłowe9.Location = New System.Drawing.Point(13, 402)
        Me.lblPotrącenieZasiłowe9.Name = "lblPotrącenieZasiłowe9"
        Me.lblPotrącenieZasiłowe9.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe9.TabIndex = 8
        Me.lblPotrącenieZasiłowe9.Text = "0,00"
        Me.lblPotrącenieZasiłowe9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe8
        '
        Me.lblPotrącenieZasiłowe8.Location = New System.Drawing.Point(13, 355)
        Me.lblPotrącenieZasiłowe8.Name = "lblPotrącenieZasiłowe8"
        Me.lblPotrącenieZasiłowe8.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe8.TabIndex = 7
        Me.lblPotrącenieZasiłowe8.Text = "0,00"
        Me.lblPotrącenieZasiłowe8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe7
        '
        Me.lblPotrącenieZasiłowe7.Location = New System.Drawing.Point(13, 310)
        Me.lblPotrącenieZasiłowe7.Name = "lblPotrącenieZasiłowe7"
        Me.lblPotrącenieZasiłowe7.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe7.TabIndex = 6
        Me.lblPotrącenieZasiłowe7.Text = "0,00"
        Me.lblPotrącenieZasiłowe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe6
        '
        Me.lblPotrącenieZasiłowe6.Location = New System.Drawing.Point(13, 220)
        Me.lblPotrącenieZasiłowe6.Name = "lblPotrącenieZasiłowe6"
        Me.lblPotrącenieZasiłowe6.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe6.TabIndex = 5
        Me.lblPotrącenieZasiłowe6.Text = "0,00"
        Me.lblPotrącenieZasiłowe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe5
        '
        Me.lblPotrącenieZasiłowe5.Location = New System.Drawing.Point(13, 175)
        Me.lblPotrącenieZasiłowe5.Name = "lblPotrącenieZasiłowe5"
        Me.lblPotrącenieZasiłowe5.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe5.TabIndex = 4
        Me.lblPotrącenieZasiłowe5.Text = "0,00"
        Me.lblPotrącenieZasiłowe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe4
        '
        Me.lblPotrącenieZasiłowe4.Location = New System.Drawing.Point(13, 130)
        Me.lblPotrącenieZasiłowe4.Name = "lblPotrącenieZasiłowe4"
        Me.lblPotrącenieZasiłowe4.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe4.TabIndex = 3
        Me.lblPotrącenieZasiłowe4.Text = "0,00"
        Me.lblPotrącenieZasiłowe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe3
        '
        Me.lblPotrącenieZasiłowe3.Location = New System.Drawing.Point(13, 446)
        Me.lblPotrącenieZasiłowe3.Name = "lblPotrącenieZasiłowe3"
        Me.lblPotrącenieZasiłowe3.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe3.TabIndex = 2
        Me.lblPotrącenieZasiłowe3.Text = "0,00"
        Me.lblPotrącenieZasiłowe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe2
        '
        Me.lblPotrącenieZasiłowe2.Location = New System.Drawing.Point(13, 85)
        Me.lblPotrącenieZasiłowe2.Name = "lblPotrącenieZasiłowe2"
        Me.lblPotrącenieZasiłowe2.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe2.TabIndex = 1
        Me.lblPotrącenieZasiłowe2.Text = "0,00"
        Me.lblPotrącenieZasiłowe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPotrącenieZasiłowe1
        '
        Me.lblPotrącenieZasiłowe1.Location = New System.Drawing.Point(13, 40)
        Me.lblPotrącenieZasiłowe1.Name = "lblPotrącenieZasiłowe1"
        Me.lblPotrącenieZasiłowe1.Size = New System.Drawing.Size(70, 18)
        Me.lblPotrącenieZasiłowe1.TabIndex = 0
        Me.lblPotrącenieZasiłowe1.Text = "0,00"
        Me.lblPotrącenieZasiłowe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.lblWartośćOpiekuńczy)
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
        Me.GroupBox2.Size = New System.Drawing.Size(93, 578)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wartość"
        '
        'lblWartośćOpiekuńczy
        '
        Me.lblWartośćOpiekuńczy.Location = New System.Drawing.Point(9, 488)
        Me.lblWartośćOpiekuńczy.Name = "lblWartośćOpiekuńczy"
        Me.lblWartośćOpiekuńczy.Size = New System.Drawing.Size(70, 18)
        Me.lblWartośćOpiekuńczy.TabIndex = 11
        Me.lblWartośćOpiekuńczy.Text = "0,00"
        Me.lblWartośćOpiekuńczy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość10
        '
        Me.lblWartość10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWartość10.Location = New System.Drawing.Point(9, 265)
        Me.lblWartość10.Name = "lblWartość10"
        Me.lblWartość10.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość10.TabIndex = 10
        Me.lblWartość10.Text = "0,00"
        Me.lblWartość10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość11
        '
        Me.lblWartość11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWartość11.Location = New System.Drawing.Point(9, 544)
        Me.lblWartość11.Name = "lblWartość11"
        Me.lblWartość11.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość11.TabIndex = 9
        Me.lblWartość11.Text = "0,00"
        Me.lblWartość11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość9
        '
        Me.lblWartość9.Location = New System.Drawing.Point(9, 402)
        Me.lblWartość9.Name = "lblWartość9"
        Me.lblWartość9.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość9.TabIndex = 8
        Me.lblWartość9.Text = "0,00"
        Me.lblWartość9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość8
        '
        Me.lblWartość8.Location = New System.Drawing.Point(9, 355)
        Me.lblWartość8.Name = "lblWartość8"
        Me.lblWartość8.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość8.TabIndex = 7
        Me.lblWartość8.Text = "0,00"
        Me.lblWartość8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość7
        '
        Me.lblWartość7.Location = New System.Drawing.Point(9, 310)
        Me.lblWartość7.Name = "lblWartość7"
        Me.lblWartość7.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość7.TabIndex = 6
        Me.lblWartość7.Text = "0,00"
        Me.lblWartość7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość6
        '
        Me.lblWartość6.Location = New System.Drawing.Point(9, 220)
        Me.lblWartość6.Name = "lblWartość6"
        Me.lblWartość6.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość6.TabIndex = 5
        Me.lblWartość6.Text = "0,00"
        Me.lblWartość6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość5
        '
        Me.lblWartość5.Location = New System.Drawing.Point(9, 175)
        Me.lblWartość5.Name = "lblWartość5"
        Me.lblWartość5.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość5.TabIndex = 4
        Me.lblWartość5.Text = "0,00"
        Me.lblWartość5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość4
        '
        Me.lblWartość4.Location = New System.Drawing.Point(9, 130)
        Me.lblWartość4.Name = "lblWartość4"
        Me.lblWartość4.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość4.TabIndex = 3
        Me.lblWartość4.Text = "0,00"
        Me.lblWartość4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość3
        '
        Me.lblWartość3.Location = New System.Drawing.Point(9, 446)
        Me.lblWartość3.Name = "lblWartość3"
        Me.lblWartość3.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość3.TabIndex = 2
        Me.lblWartość3.Text = "0,00"
        Me.lblWartość3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość2
        '
        Me.lblWartość2.Location = New System.Drawing.Point(9, 85)
        Me.lblWartość2.Name = "lblWartość2"
        Me.lblWartość2.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość2.TabIndex = 1
        Me.lblWartość2.Text = "0,00"
        Me.lblWartość2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWartość1
        '
        Me.lblWartość1.Location = New System.Drawing.Point(9, 40)
        Me.lblWartość1.Name = "lblWartość1"
        Me.lblWartość1.Size = New System.Drawing.Size(70, 18)
        Me.lblWartość1.TabIndex = 0
        Me.lblWartość1.Text = "0,00"
        Me.lblWartość1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(43, 403)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(368, 31)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające oskładkowaniu i opodatk" & _
    "owaniu na zasadach ogólnych i wypłacane w LP:"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(43, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(368, 31)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające tylko oskładkowaniu i w" & _
    "ypłacane w LP:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(43, 358)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(368, 31)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Inne składniki LP niebędące wynagrodzeniami - podlegające tylko opodatkowaniu na " & _
    "zasadach ogólnych i wypłacane w LP:"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(43, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(368, 31)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Ubezpieczenie zdrowotne:"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(43, 223)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(368, 31)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Zaliczka na podatek dochodowy od osób fizycznych:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(43, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 31)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Wynagrodzenie chorobowe:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(43, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(368, 31)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Suma składek ubezpieczeń społecznych pracownika:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(43, 449)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(368, 31)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Zasiłek chorobowy:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(43, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 31)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Wynagrodzenie (po potrąceniu zasiłkowym i niezasiłkowym):"
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(23, 655)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 114
        Me.btnZapiszZamknij.Text = "Zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'frmWyliczenieKwotyNetto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(684, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmWyliczenieKwotyNetto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyliczenie kwoty wynagrodzenia netto"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPotrącenieZasiłowe10 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe11 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe9 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe8 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe7 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe6 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe5 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe4 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe3 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe2 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieZasiłowe1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWartość10 As System.Windows.Forms.Label
    Friend WithEvents lblWartość11 As System.Windows.Forms.Label
    Friend WithEvents lblWartość9 As System.Windows.Forms.Label
    Friend WithEvents lblWartość8 As System.Windows.Forms.Label
    Friend WithEvents lblWartość7 As System.Windows.Forms.Label
    Friend WithEvents lblWartość6 As System.Windows.Forms.Label
    Friend WithEvents lblWartość5 As System.Windows.Forms.Label
    Friend WithEvents lblWartość4 As System.Windows.Forms.Label
    Friend WithEvents lblWartość3 As System.Windows.Forms.Label
    Friend WithEvents lblWartość2 As System.Windows.Forms.Label
    Friend WithEvents lblWartość1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblPotrącenieOpiekuńczy As System.Windows.Forms.Label
    Friend WithEvents lblWartośćOpiekuńczy As System.Windows.Forms.Label
End Class
