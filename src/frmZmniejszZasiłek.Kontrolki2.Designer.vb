Partial Public Class frmZmniejszZasiłek
    Inherits System.Windows.Forms.Form

    Friend WithEvents dtpDostarczenie2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpWystawienie2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblOpóźnienie2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłek5 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblPoZmniejszeniu5 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłek4 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lblPoZmniejszeniu4 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłek3 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lblPoZmniejszeniu3 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lblZasiłek2 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblPoZmniejszeniu2 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Rows 1 to 5 each pair an allowance label (lblZasiłekN) with its after-cut label
    ''' (lblPoZmniejszeniuN). The row number ties together the labels and checkboxes that share it.
    ''' </summary>
    Friend WithEvents lblZasiłek1 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblPoZmniejszeniu1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' Continuation checkboxes exist only for rows 2 to 5; row 1 has none.
    ''' </summary>
    Friend WithEvents chbKontynuacja5 As System.Windows.Forms.CheckBox
    Friend WithEvents chbKontynuacja4 As System.Windows.Forms.CheckBox
    Friend WithEvents chbKontynuacja3 As System.Windows.Forms.CheckBox
    Friend WithEvents chbKontynuacja2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSumaZasiłekPoZmniejszeniu As System.Windows.Forms.Label
    Friend WithEvents lblSumaZasiłek As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Care-allowance checkboxes cover all five rows, including row 1.
    ''' </summary>
    Friend WithEvents chbOpiekuńczy5 As System.Windows.Forms.CheckBox
    Friend WithEvents chbOpiekuńczy4 As System.Windows.Forms.CheckBox
    Friend WithEvents chbOpiekuńczy3 As System.Windows.Forms.CheckBox
    Friend WithEvents chbOpiekuńczy2 As System.Windows.Forms.CheckBox
    Friend WithEvents chbOpiekuńczy1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents lblOpikuńczyPoZmniejszeniu As System.Windows.Forms.Label
    Friend WithEvents lblOpiekuńczy As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnObjaśnienia As System.Windows.Forms.Button

    ''' <summary>
    ''' Hide keeps this instance and its control values alive instead of disposing it, so the same
    ''' dialog can be shown again with its last state. The totals are computed before AktualizujDane
    ''' runs.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click
        SumowanieZasiłków()
        AktualizujDane()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Load fires only the first time this instance is shown. After a Hide, showing the dialog
    ''' again does not rerun WprowadźDane, so the fields keep their previous values.
    ''' </summary>
    Private Sub frmZmniejszZasiłek_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WprowadźDane()
    End Sub

End Class
