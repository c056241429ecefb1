' Part of a form class that declares public Double totals and one shared Integer, without logic.
Partial Public Class frmZobaczWyliczenieWynagrodzeniaZaBM

    Public dblSumaPodstawaOpodatkowania, dblSumaPodstawaZdrowotnych, dblSumaPodstawaSpołecznych, dblSumaWynagrodzeniePoPotrąceniach As Double
    Public dblSumaPotrącenieNiezasiłkowe, dblSumaPotrącenieZasiłkowe, dblSumaWartości As Double
    ''' <summary>
    ''' Being Shared, this value belongs to the class, so every instance of the form sees it.
    ''' </summary>
    Public Shared intCheck1 As Integer

End Class
