' Partial Windows Forms class whose constructor builds the controls and whose Dispose releases the
' designer's component container before the base form, while also exposing public Integer, Double
' and String fields that other code can read or set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZmniejszZasiłek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In Visual Basic one As clause types every name in the list, so all five of these fields are
    ''' Integer.
    ''' </summary>
    Public Opóźnienie1, Opóźnienie2, Opóźnienie3, Opóźnienie4, Opóźnienie5 As Integer
    Public ProcentText As String
    Public Procent, Podstawa As Double
    Public IlośćDni As Integer
    Public Zasiłek, ZasiłekOpóźniony As Double
    Public Opóźnienie, OpóżnienieOpiekuńcze As Integer
    Public SumaZasiłek, SumaZasiłekZmniejszony As Double
    Public SumaOpiekuńczy, SumaOpiekuńczyZmniejszony As Double
    Public SumaDniOpóźnienia As Integer
    Public WartośćZmniejszenia As Double
    Public SumaDniOpóźnieniaOpiekuńczy As Integer
    Public WartośćZmniejszeniaOpiekuńczy As Double

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose, and only when the
            ' designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base form is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
