' A designer-generated partial Windows Forms class that declares the form's labels, text box,
' button, check boxes and group boxes, plus a set of public fields. Other code reads and writes
' these fields directly: yearly arrays of integers and Double amounts, counts and hour totals. The
' fields are plain storage with no logic attached. The constructor builds the controls, and
' Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWynagrodzenieZaBM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them, so using them earlier
    ''' throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtWynagrodzebnieZa31Dzień As System.Windows.Forms.TextBox
    Friend WithEvents btnZobaczWyliczenie As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents chbInneOskładkowaneOpodatkowane As System.Windows.Forms.CheckBox
    Friend WithEvents chbInneOpodatkowane As System.Windows.Forms.CheckBox
    Friend WithEvents chbInneOskładkowane As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chbInneNiepotrącane As System.Windows.Forms.CheckBox
    Friend WithEvents chbInnePotrącane As System.Windows.Forms.CheckBox
    Friend WithEvents chbPremieNiepotrącane As System.Windows.Forms.CheckBox
    Friend WithEvents chbPremiePotrącane As System.Windows.Forms.CheckBox
    Friend WithEvents chbNiepotrącaneInnePotrącane As System.Windows.Forms.CheckBox
    Friend WithEvents chbNiepotrącanePremiePotrącane As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' These arrays are declared without bounds, so each is Nothing until assigned, and indexing
    ''' one before then throws NullReferenceException.
    ''' </summary>
    Public GodzinyPracy2011() As Integer
    Public GodzinyPracy2012() As Integer
    Public GodzinyPracy2013() As Integer
    Public GodzinyPracy2014() As Integer
    Public GodzinyPracy2015() As Integer
    Public GodzinyPracy2016() As Integer
    Public GodzinyPracy2017() As Integer
    Public GodzinyPracy2018() As Integer
    Public GodzinyPracy2019() As Integer

    ''' <summary>
    ''' Public instance fields start at 0 on each new form and keep whatever value callers last
    ''' assigned.
    ''' </summary>
    Public dblWynagrodzeniePotrącane As Double
    Public dblWynagrodzenieNiepotrącane As Double

    Public dblPremiePotrącane As Double
    Public dblPremieNiepotrącane As Double

    Public dblInnePotrącane As Double
    Public dblInneNiepotrącane As Double
    Public dblInneLPOskładkowane As Double
    Public dblInneLPOpodatkowane As Double
    Public dblInneLPOskładkowaneOpodatkowane As Double

    Public dblWynagrodzenieZa31 As Double

    Public dblPotrącenieZasiłkowe As Double
    Public dblPotrącenieZasiłkoweWynagrodzeniePotrącane As Double
    Public dblPotrącenieZasiłkowePremiaPotrącana As Double
    Public dblPotrącenieZasiłkoweInnePotrącane As Double

    Public dblPotrącenieNiezasiłkowe As Double
    Public dblPotrącenieNiezasiłkoweWynagrodzeniePotrącane As Double
    Public dblPotrącenieNiezasiłkowePremiaPotrącana As Double
    Public dblPotrącenieNiezasiłkoweInnePotrącane As Double
    Public dblPotrącenieNiezasiłkowePremiaNiezasiłkowaPotrącana As Double
    Public dblPotrącenieNiezasiłkoweInneNiezasiłkowePotrącane As Double

    Public dblWynagrodzeniaPotrącanePoPotrąceniach As Double
    Public dblPremiaPotrącanaPoPotrąceniach As Double
    Public dblInnePotrącanePoPotrąceniach As Double

    Public intIlośćDniChoroby As Integer
    ''' <summary>
    ''' These three are declared As Double despite the int prefix, so they can hold fractional
    ''' values such as 2.5.
    ''' </summary>
    Public intIlośćDniChorobyZasiłekWynagrodzenie As Double
    Public intIlośćDniChorobyZasiłekPremia As Double
    Public intIlośćDniChorobyZasiłekInne As Double

    Public dblLiczbaGodzNieobecności As Double
    Public dblLiczbaGodzinDoPrzepracowania As Double

    ''' <summary>
    ''' Shared, so one value belongs to all instances and survives when a form is closed and a new
    ''' one is created.
    ''' </summary>
    Public Shared dblWynagrodzenie As Double

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
