Partial Class frmZobaczWyliczenieWynagrodzeniaZaBM
    Inherits System.Windows.Forms.Form

End Class
