''' <summary>
''' Zmienne wspólne dla okien kalkulatora.
''' </summary>
Public Module Deklaracje
    ' Ustawiana na 1 przy otwarciu frmJedenDzieńPracy.
    Public intFlagaDruga As Integer
    ' Licznik i mianownik wymiaru etatu z okna głównego.
    Public intEtatUp As Integer
    Public intEtatDown As Integer
    ' Ustawiana na 1 po wprowadzeniu dni w frmWynagrodzenieZaBM.
    Public intPomocniczaOkno As Integer
End Module
