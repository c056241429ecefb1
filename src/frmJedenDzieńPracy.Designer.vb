<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJedenDzieńPracy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJedenDzieńPracy))
        Me.btnZapiszZamknij = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chbUwzględniajPremię = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblWynagrodzenieZa31Dzień = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIlośćGodzinPrzepracowanych = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtIlośćGodzinDoPrzepracowania = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnZapiszZamknij
        '
        Me.btnZapiszZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZapiszZamknij.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnZapiszZamknij.Location = New System.Drawing.Point(29, 459)
        Me.btnZapiszZamknij.Name = "btnZapiszZamknij"
        Me.btnZapiszZamknij.Size = New System.Drawing.Size(141, 33)
        Me.btnZapiszZamknij.TabIndex = 99
        Me.btnZapiszZamknij.Text = "Zapisz i zamknij"
        Me.btnZapiszZamknij.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(79, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(435, 40)
        Me.Label19.TabIndex = 100
        Me.Label19.Text = "Wyliczenie wynagrodzienia za jeden dzień pracy"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chbUwzględniajPremię)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.txtIlośćGodzinPrzepracowanych)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtIlośćGodzinDoPrzepracowania)
        Me.GroupBox1.Location = New System.Drawing.Point(38, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(516, 212)
        Me.GroupBox1.TabIndex = 101
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wprowadź dane:"
        '
        'chbUwzględniajPremię
        '
        Me.chbUwzględniajPremię.AutoSize = True
        Me.chbUwzględniajPremię.Location = New System.Drawing.Point(472, 30)
        Me.chbUwzględniajPremię.Name = "chbUwzględniajPremię"
        Me.chbUwzględniajPremię.Size = New System.Drawing.Size(15, 14)
        Me.chbUwzględniajPremię.TabIndex = 80
        Me.chbUwzględniajPremię.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(22, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(359, 32)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Czy w wyliczeniu uwzględniać również premię potrącaną za dni nieobecności spowodow" & _
    "ane chorobą?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.lblWynagrodzenieZa31Dzień)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(516, 68)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        '
        'lblWynagrodzenieZa31Dzień
        '
        Me.lblWynagrodzenieZa31Dzień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynagrodzenieZa31Dzień.Location = New System.Drawing.Point(387, 25)
        Me.lblWynagrodzenieZa31Dzień.Name = "lblWynagrodzenieZa31Dzień"
        Me.lblWynagrodzenieZa31Dzień.Size = New System.Drawing.Size(100, 23)
        Me.lblWynagrodzenieZa31Dzień.TabIndex = 78
        Me.lblWynagrodzenieZa31Dzień.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 23)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Wynagrodzenie za 31-szy dzień pracy przepracowany:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIlośćGodzinPrzepracowanych
        '
        Me.txtIlośćGodzinPrzepracowanych.Location = New System.Drawing.Point(387, 71)
        Me.txtIlośćGodzinPrzepracowanych.MaxLength = 5
        Me.txtIlośćGodzinPrzepracowanych.Name = "txtIlośćGodzinPrzepracowanych"
        Me.txtIlośćGodzinPrzepracowanych.Size = New System.Drawing.Size(100, 20)
        Me.txtIlośćGodzinPrzepracowanych.TabIndex = 1
        Me.txtIlośćGodzinPrzepracowanych.Text = "0,00"
        Me.txtIlośćGodzinPrzepracowanych.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(123, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Łączna ilość godzin do przepracowania w miesiącu:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(19, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(362, 44)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Podaj ilość roboczogodzin, które pracownik przepracował w 31-szym dniu:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIlośćGodzinDoPrzepracowania
        '
        Me.txtIlośćGodzinDoPrzepracowania.Enabled = False
        Me.txtIlośćGodzinDoPrzepracowania.Location = New System.Drawing.Point(387, 110)
        Me.txtIlośćGodzinDoPrzepracowania.MaxLength = 8
        Me.txtIlośćGodzinDoPrzepracowania.Name = "txtIlośćGodzinDoPrzepracowania"
        Me.txtIlośćGodzinDoPrzepracowania.Size = New System.Drawing.Size(100, 20)
        Me.txtIlośćGodzinDoPrzepracowania.TabIndex = 2
        Me.txtIlośćGodzinDoPrzepracowania.Text = "100,00"
        Me.txtIlośćGodzinDoPrzepracowania.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(540, 150)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'frmJedenDzieńPracy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(592, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnZapiszZamknij)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJedenDzieńPracy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wynagrodzenie za jeden dzień pracy"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWynagrodzenieZa31Dzień As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIlośćGodzinPrzepracowanych As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIlośćGodzinDoPrzepracowania As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chbUwzględniajPremię As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
