' Declares the form's settlement state as plain fields with no logic: a period date, month number
' and name, twelve monthly salary and benefit amounts with totals, gross amounts, a percentage,
' two bases, and a private month and year. Public fields can be assigned from outside without
' validation or recomputation.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Właściwości"

    ''' <summary>
    ''' Holds Date's default, the first day of year 1, until assigned.
    ''' </summary>
    Public datOkresRozliczeniowy As Date

    ''' <summary>
    ''' Stays Nothing until assigned.
    ''' </summary>
    Public strMiesiącSłownie As String

    Public intMiesiąc As Integer

    ''' <summary>
    ''' One field per month instead of an array, so any per-month loop must name all twelve fields.
    ''' </summary>
    Public dblStałeWynagrodzenieMiesiąc1 As Double

    Public dblStałeWynagrodzenieMiesiąc2 As Double

    Public dblStałeWynagrodzenieMiesiąc3 As Double

    Public dblStałeWynagrodzenieMiesiąc4 As Double

    Public dblStałeWynagrodzenieMiesiąc5 As Double

    Public dblStałeWynagrodzenieMiesiąc6 As Double

    Public dblStałeWynagrodzenieMiesiąc7 As Double

    Public dblStałeWynagrodzenieMiesiąc8 As Double

    Public dblStałeWynagrodzenieMiesiąc9 As Double

    Public dblStałeWynagrodzenieMiesiąc10 As Double

    Public dblStałeWynagrodzenieMiesiąc11 As Double

    Public dblStałeWynagrodzenieMiesiąc12 As Double

    ''' <summary>
    ''' Nothing here keeps this total equal to the twelve monthly fields; it changes only when
    ''' assigned.
    ''' </summary>
    Public dblSumaStałeWynagrodzenie As Double
    Public dblStałeZasiłekMiesiąc1 As Double
    Public dblStałeZasiłekMiesiąc2 As Double
    Public dblStałeZasiłekMiesiąc3 As Double
    Public dblStałeZasiłekMiesiąc4 As Double
    Public dblStałeZasiłekMiesiąc5 As Double
    Public dblStałeZasiłekMiesiąc6 As Double
    Public dblStałeZasiłekMiesiąc7 As Double
    Public dblStałeZasiłekMiesiąc8 As Double
    Public dblStałeZasiłekMiesiąc9 As Double
    Public dblStałeZasiłekMiesiąc10 As Double
    Public dblStałeZasiłekMiesiąc11 As Double
    Public dblStałeZasiłekMiesiąc12 As Double
    ''' <summary>
    ''' Likewise not tied by this code to the twelve monthly benefit fields above.
    ''' </summary>
    Public dblStałeZasiłek As Double

    Public dblWynagrodzenieBrutto As Double

    Public dblZasiłekBrutto As Double

    Public dblProcent As Double

    Public dblPodstawaWynagrodzenie As Double

    Public dblPodstawaZasiłek As Double

    ' <summary>Miesiąc rozliczeniowy</summary>
    Private intMiesiącRozliczeniowyCyfrowo As Integer

    ' <summary>Rok rozliczeniowy</summary>
    Private intRokRozliczeniowyCyfrowo As Integer

#End Region

End Class
