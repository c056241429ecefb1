' Declares the public numeric state of the frmSkładnikiZmienne form as instance fields, marked as
' Windows Forms designer code. Most fields form series that differ only by a numeric suffix from 1
' to 12, and a few single fields sit beside them. Several series skip suffixes 2 to 4, so the
' series do not all have the same members. No code here computes or checks any field; any code
' holding the form instance can read and write them. Each Double and Integer field starts at 0
' when the form is constructed, so an unassigned value reads as zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This series has suffixes 1 and 5 to 12 but not 8. The Faktyczne series at 32 and the
    ''' Podstawa series at 86 cover all of 1 to 12, so code that maps a number to a field must
    ''' follow each series' own set.
    ''' </summary>
    Public dblZmienneWynagrodzenieMiesiąc1 As Double
    Public dblZmienneWynagrodzenieMiesiąc5 As Double
    Public dblZmienneWynagrodzenieMiesiąc6 As Double
    Public dblZmienneWynagrodzenieMiesiąc7 As Double
    Public dblZmienneWynagrodzenieMiesiąc9 As Double
    Public dblZmienneWynagrodzenieMiesiąc10 As Double
    Public dblZmienneWynagrodzenieMiesiąc11 As Double
    Public dblZmienneWynagrodzenieMiesiąc12 As Double

    ''' <summary>
    ''' This is a single value beside the series. Nothing in this class ties it to the suffixed
    ''' fields, so any relation between them, such as a sum, holds only if the assigning code keeps
    ''' it.
    ''' </summary>
    Public dblZmienneWynagrodzenie As Double

    ''' <summary>
    ''' Unlike the series at 9, this one includes suffix 8, giving suffixes 1 and 5 to 12.
    ''' </summary>
    Public dblZmienneZasiłekMiesiąc1 As Double
    Public dblZmienneZasiłekMiesiąc5 As Double
    Public dblZmienneZasiłekMiesiąc6 As Double
    Public dblZmienneZasiłekMiesiąc7 As Double
    Public dblZmienneZasiłekMiesiąc8 As Double
    Public dblZmienneZasiłekMiesiąc9 As Double
    Public dblZmienneZasiłekMiesiąc10 As Double
    Public dblZmienneZasiłekMiesiąc11 As Double
    Public dblZmienneZasiłekMiesiąc12 As Double

    Public dblStałeZasiłek As Double

    ''' <summary>
    ''' This series has every suffix from 1 to 12.
    ''' </summary>
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc1 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc2 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc3 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc4 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc5 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc6 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc7 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc8 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc9 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc10 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc11 As Double
    Public dblZmienneFaktyczneWynagrodzenieMiesiąc12 As Double

    Public dblZmienneFaktyczneWynagrodzenie As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc1 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc5 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc6 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc7 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc8 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc9 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc10 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc11 As Double
    Public dblZmienneFaktycznyZasiłekMiesiąc12 As Double
    ''' <summary>
    ''' Here the singular spelling dblZmiennyFaktyczny differs from the plural dblZmienneFaktyczne
    ''' at 45, so references must match each spelling exactly.
    ''' </summary>
    Public dblZmiennyFaktycznyZasiłek As Double
    Public dblZmienneUbezpieczenieMiesiąc1 As Double
    Public dblZmienneUbezpieczenieMiesiąc5 As Double
    Public dblZmienneUbezpieczenieMiesiąc6 As Double
    Public dblZmienneUbezpieczenieMiesiąc7 As Double
    Public dblZmienneUbezpieczenieMiesiąc8 As Double
    Public dblZmienneUbezpieczenieMiesiąc9 As Double
    Public dblZmienneUbezpieczenieMiesiąc10 As Double
    Public dblZmienneUbezpieczenieMiesiąc11 As Double
    Public dblZmienneUbezpieczenieMiesiąc12 As Double

    ''' <summary>
    ''' These are Integer fields and hold only whole numbers. They use suffixes 1 and 5 to 12, the
    ''' same set as the series at 76 and 107.
    ''' </summary>
    Public intDniPrzepracowaneMiesiąc1 As Integer
    Public intDniPrzepracowaneMiesiąc5 As Integer
    Public intDniPrzepracowaneMiesiąc6 As Integer
    Public intDniPrzepracowaneMiesiąc7 As Integer
    Public intDniPrzepracowaneMiesiąc8 As Integer
    Public intDniPrzepracowaneMiesiąc9 As Integer
    Public intDniPrzepracowaneMiesiąc10 As Integer
    Public intDniPrzepracowaneMiesiąc11 As Integer
    Public intDniPrzepracowaneMiesiąc12 As Integer

    ''' <summary>
    ''' Each suffix here has a counterpart in the series at 66, and both start at 0 until assigned.
    ''' </summary>
    Public intDniPracyMiesiąc1 As Integer
    Public intDniPracyMiesiąc5 As Integer
    Public intDniPracyMiesiąc6 As Integer
    Public intDniPracyMiesiąc7 As Integer
    Public intDniPracyMiesiąc8 As Integer
    Public intDniPracyMiesiąc9 As Integer
    Public intDniPracyMiesiąc10 As Integer
    Public intDniPracyMiesiąc11 As Integer
    Public intDniPracyMiesiąc12 As Integer

    Public dblZmiennePodstawaWynagrodzenieMiesiąc1 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc2 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc3 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc4 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc5 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc6 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc7 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc8 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc9 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc10 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc11 As Double
    Public dblZmiennePodstawaWynagrodzenieMiesiąc12 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc1 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc5 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc6 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc7 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc8 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc9 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc10 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc11 As Double
    Public dblZmiennePodstawaZasiłekMiesiąc12 As Double
    ''' <summary>
    ''' This series drops the word used in the other series' names but keeps the same suffix set, 1
    ''' and 5 to 12.
    ''' </summary>
    Public intNieusprawiedliwione1 As Integer
    Public intNieusprawiedliwione5 As Integer
    Public intNieusprawiedliwione6 As Integer
    Public intNieusprawiedliwione7 As Integer
    Public intNieusprawiedliwione8 As Integer
    Public intNieusprawiedliwione9 As Integer
    Public intNieusprawiedliwione10 As Integer
    Public intNieusprawiedliwione11 As Integer
    Public intNieusprawiedliwione12 As Integer

    ''' <summary>
    ''' It stays 0 until some code assigns a value, so a reader cannot tell an unset value from a
    ''' stored zero.
    ''' </summary>
    Public intDomyślnyRok As Integer

    ''' <summary>
    ''' These are two single totals, one for each Podstawa series at 86 and 98. They are not updated
    ''' when those fields change.
    ''' </summary>
    Public dblZmiennePodstawaWynagrodzeń As Double
    Public dblZmiennePodstawaZasiłków As Double

End Class
