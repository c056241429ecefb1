<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in this assembly. WithEvents lets methods
    ''' bind to its events with a Handles clause; assigning a different control to the field moves
    ''' those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnZakończ As System.Windows.Forms.Button
    Friend WithEvents btnInneProdukty As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents tabTab As System.Windows.Forms.TabControl
    Friend WithEvents tabPracownik As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblZdrowotne As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaZdrowotnego As System.Windows.Forms.Label
    Friend WithEvents txtKwotaDoWypłaty As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDochód As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chbKwotaZmniejszająca As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblPodatekDochodowy As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblZaliczka As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents rdbStawka18 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStawka32 As System.Windows.Forms.RadioButton
    Friend WithEvents lblZdrowotneOdliczane As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProcent As System.Windows.Forms.Label
    Friend WithEvents lblChorobowe As System.Windows.Forms.Label
    Friend WithEvents lblSumaSpolecznego As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chbOgraniczenie As System.Windows.Forms.CheckBox
    Friend WithEvents lblOgraniczoneZdrRent1 As System.Windows.Forms.Label
    Friend WithEvents lblRentowe As System.Windows.Forms.Label
    Friend WithEvents lblEmerytalne As System.Windows.Forms.Label
    Friend WithEvents lblOgraniczoneEmerytRent As System.Windows.Forms.Label
    Friend WithEvents chbEmerytalneRentowe As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabPracodawca As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZUSRazem As System.Windows.Forms.Label
    Friend WithEvents lblFunduszeRazem As System.Windows.Forms.Label
    Friend WithEvents lblZdrowotneRazem As System.Windows.Forms.Label
    Friend WithEvents lblSpoleczneRazem As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblKosztyRazem As System.Windows.Forms.Label
    Friend WithEvents lblNarzutRazem As System.Windows.Forms.Label
    Friend WithEvents lblBruttoKoszty As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblWypadkoweTekst As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and is always kept between the control's Minimum and
    ''' Maximum, so code reading it gets a Decimal in that range.
    ''' </summary>
    Friend WithEvents nmrStopa As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Dim at class level declares a Private field of this form instance. Every handler on the form
    ''' shares these fields, and they keep their last values between calculations until something
    ''' overwrites them. Numeric fields start at 0 when the form is created, so reading one before
    ''' it is set gives 0, not an error.
    ''' </summary>
    Dim kup As Double
    Dim Dochód As Double
    Dim KwotaZmniejszjąca As Double
    ''' <summary>
    ''' Double holds amounts in binary floating point, so decimal fractions are not exact. For
    ''' example, 0.1 + 0.2 gives 0.30000000000000004. Sums built from these fields can therefore
    ''' differ from the decimal result by a tiny fraction.
    ''' </summary>
    Dim Stawka As Double
    Dim KwotaDoWypłaty As Double
    Dim KwotaOczekiwana As Double
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, until it is assigned.
    ''' </summary>
    Dim test As String

    Dim Emerytalne As Double
    Dim EmerytalnePracodawcy As Double
    Dim Rentowe As Double
    Dim RentowePracodawcy As Double
    Dim Wypadkowe As Double

    Dim FunduszPracy As Double
    Dim FunduszGwŚwPrac As Double
    Dim SumaSpolecznego As Double
    Dim SumaSpołecznegoPracod As Double
    Dim SumaFunduszy As Double
    Dim Procent As Double
    ''' <summary>
    ''' Stopa is Decimal, the same type as NumericUpDown.Value. In an expression with a Double,
    ''' Visual Basic widens it to Double, so Stopa * Brutto gives a Double.
    ''' </summary>
    Dim Stopa As Decimal
    ''' <summary>
    ''' Assigning a Double to an Integer field rounds to the nearest whole number, with halves going
    ''' to the even neighbour. For example, 2.5 becomes 2 and 3.5 becomes 4. A value outside the
    ''' Integer range raises an OverflowException.
    ''' </summary>
    Dim Włącznik As Integer
    Dim strMiesiącSłownie As String
    Dim intMiesiąc As Integer
    ''' <summary>
    ''' intCheck, like the other Integer fields, starts at 0. Code that treats 0 as "not set" cannot
    ''' tell that apart from an explicit 0.
    ''' </summary>
    Public intCheck As Integer
    Public dblPodstawaUbezpieczeniaEmerytalnoRentowego As Double
    Public dblPodstawaUbezpieczeniaZdrowotnego As Double
    Public dblPodstawaOpodatkowania As Double
    Public dblWynagrodzeniePoPotrąceniach As Double
    Public dblPotrącenieZasiłkowe As Double
    Public dblPotrącenieNiezasiłkowe As Double
    Public dblWynagrodzenieChorobowe As Double
    Public dblZasiłekChorobowy As Double
    Public dblZasiłekOpiekuńczy As Double
    Public dblMiesięcznaPodstawaZasiłek As Double
    Public dblKwartalnaPodstawaZasiłek As Double

    Public dblRocznaPodstawaZasiłek As Double

    Dim dblPodstawaZasiłek As Double
    ''' <summary>
    ''' Różnica is an Integer. A fractional result stored here is rounded to even at halves, as
    ''' described for Włącznik.
    ''' </summary>
    Public Różnica As Integer
    ''' <summary>
    ''' Wynik holds DialogResult.None, the value 0, until it is assigned. A check for OK or Cancel
    ''' is therefore false before any dialog result is stored.
    ''' </summary>
    Public Wynik As DialogResult
    ''' <summary>
    ''' dblWynagrodzenieNetto is Public and starts at 0. It is separate from txtWynagrodzenieNetto,
    ''' so changing one does not update the other.
    ''' </summary>
    Public dblWynagrodzenieNetto As Double
End Class
