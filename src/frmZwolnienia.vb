' Declares the controls and state of a Windows Forms window built from five parallel entry groups,
' matched by the suffix digits 1 to 5. Each group has a start and an end DateTimePicker, a
' ComboBox, a day-count label, two message labels, three RadioButtons in their own GroupBox and a
' button of its own. Per-group fields for days, dates and percent strings follow the same
' numbering, and the public integer totals let code holding a reference to the form read its
' results. The constructor's call to InitializeComponent is the only setup step shown, and Dispose
' releases the component container before the base form.
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handlers elsewhere in the partial class attach
    ''' through Handles clauses, and assigning a new instance to one of these fields moves those
    ''' handlers to it. A control's suffix digit ties it to one of the five groups, so a change to
    ''' one group usually has to be repeated for the other four.
    ''' </summary>
    Friend WithEvents btnZapiszZamknij As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDni1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpDo1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblWyliczenieTekst As System.Windows.Forms.Label
    Friend WithEvents dtpOd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbProcent1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProcent2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDni2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpDo2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpOd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProcent3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDni3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dtpDo3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dtpOd3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProcent4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDni4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents dtpDo4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dtpOd4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProcent5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćDni5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents dtpDo5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents dtpOd5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSumaDniChoroby As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikat1 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikatProcent1 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikatProcent2 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikat2 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikat3 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikatProcent3 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikat4 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikatProcent4 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikat5 As System.Windows.Forms.Label
    Friend WithEvents lblKomunikatProcent5 As System.Windows.Forms.Label
    Friend WithEvents btnWyzerujDane As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbOpiekuńczy1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZasiłek1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWynagrodzenie1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbOpiekuńczy3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZasiłek3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWynagrodzenie3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnAnuluj1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbOpiekuńczy2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZasiłek2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWynagrodzenie2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbOpiekuńczy5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZasiłek5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWynagrodzenie5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbOpiekuńczy4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZasiłek4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWynagrodzenie4 As System.Windows.Forms.RadioButton
    Friend WithEvents btnAnuluj2 As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj3 As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj4 As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj5 As System.Windows.Forms.Button
    Friend WithEvents btnObjaśnienia As System.Windows.Forms.Button

    'Deklaracja zmiennych
    Public intIlośćDni1, intIlośćDni2, intIlośćDni3, intIlośćDni4, intIlośćDni5 As Integer
    ''' <summary>
    ''' Date fields start at Date.MinValue until assigned, so a span worked out from an unset start
    ''' or end date comes out wildly large rather than zero.
    ''' </summary>
    Private DataOd1, DataOd2, DataOd3, DataOd4, DataOd5 As Date
    Private DataDo1, DataDo2, DataDo3, DataDo4, DataDo5 As Date
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string, so code reading one of these before
    ''' it is assigned must cope with Nothing.
    ''' </summary>
    Private strProcent1, strProcent2, strProcent3, strProcent4, strProcent5 As String

    ''' <summary>
    ''' Public Integer fields start at 0 and keep their values after the window closes, so a caller
    ''' can still read these totals from the form instance once it is hidden or closed.
    ''' </summary>
    Public intIlośćDniWynagrodzChorob80, intIlośćDniWynagrodzChorob100 As Integer
    ''' <summary>
    ''' The digits at the end of these names are part of the names, and each field is a separate
    ''' counter that starts at 0.
    ''' </summary>
    Public intIlośćDniZasiłkuChorob70, intIlośćDniZasiłkuChorob80, intIlośćDniZasiłkuChorob100 As Integer
    Public intIlośćDniZasiłkuOpiekuńczego As Integer
    ''' <summary>
    ''' This is public and starts at 0, whereas strMiesiąc below is private and starts as Nothing.
    ''' </summary>
    Public intRok As Integer
    Private strMiesiąc As String

    ''' <summary>
    ''' Every WithEvents control field is Nothing until assigned, so InitializeComponent has to run
    ''' before anything touches the controls; code added here should follow that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where managed objects
            ' must not be touched, and components stays Nothing when no container-owned components
            ' were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the form's window handle and child controls, so it has to run
            ' once, on both the disposing and the finalizer paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
