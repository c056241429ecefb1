' Partial form class that declares public fields for quarter, month, day-count and amount values,
' plus the constructor and Dispose. Being Public fields, any code holding the form can read or
' write them. The constructor only builds the designer controls, so every field starts at its type
' default.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Numeric fields below start at 0 and String fields at Nothing until something assigns them.
    ''' </summary>
    Public intMiesiącRozliczeniowyCyfrowo As Integer
    Public intRokRozliczeniowyCyfrowo As Integer
    Public dblKwartałRozliczeniowy As Double
    Public strTextKwartał As String
    Public strMiesiącRozliczeniowySłownie As String

    ''' <summary>
    ''' Date fields default to Date.MinValue (1 January 0001) until assigned.
    ''' </summary>
    Public datStartKwartał As Date
    Public datEndKwartał As Date
    Public datStartKwartał1 As Date
    Public datEndKwartał1 As Date
    Public datStartKwartał2 As Date
    Public datEndKwartał2 As Date
    Public datStartKwartał3 As Date
    Public datEndKwartał3 As Date
    Public datStartKwartał4 As Date
    Public datEndKwartał4 As Date

    Public intDnieMiesięczne1 As Integer
    Public intDniMiesięczne2 As Integer

    Public intSumaMiesięcy As Integer
    Public dblWynagrodzenieUzupełniane As Double
    Public dblWynagrodzeniePrzyjmowane As Double
    Public dblZasiłekUzupełniane As Double
    Public dblZasiłekPrzyjmowane As Double
    Public intDniPracy As Integer
    ''' <summary>
    ''' Typed Double rather than Integer, so it keeps any fractional value assigned to it.
    ''' </summary>
    Public intDniPrzepracowane As Double
    Public dblSkładkaUbezpieczenia As Double
    Public dblProcent As Double
    Public dblPodstawaWynagrodzeńKwartalna As Double
    Public dblPodstawaZasiłkówKwartalna As Double

    Public intIlośćMiesięcy1 As Integer
    Public intIlośćMiesięcy2 As Integer
    Public intIlośćMiesięcy3 As Integer
    Public intIlośćMiesięcy4 As Integer
    Public intIlośćMiesięcy As Integer

    Public intIlośćDniKwartału As Integer
    Public dblSkładnikKwartalny As Double
    Public intDniDoKońcaKwartału As Integer
    Public strKwartał As String
    Public strKwartałZnaki As String

    Public datDzieńZatrudnieniaKalendarz As Date
    Public intDniKwartałuNiepełnego As Integer
    Public intIlośćMiesięcyPrzepracowanych As Integer
    Public strRokPomocniczy As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees MyBase.Dispose runs even if disposing the components throws.
        Try
            ' When disposing is False, components is left untouched. The Nothing check covers a
            ' form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
