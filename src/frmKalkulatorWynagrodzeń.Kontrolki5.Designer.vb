Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblRocznaPodstawaŚwiadczeńZasiłki As System.Windows.Forms.Label
    Friend WithEvents lblSumaSkładnikówRocznychZasiłek As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaERPracodawcy As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents lblPodstawaWypadkowego As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lblPracownikNowoZatrudnionyText As System.Windows.Forms.Label
    Friend WithEvents chbAsygnataZasiłkowa As System.Windows.Forms.CheckBox
    Friend WithEvents lblWykrzyknik As System.Windows.Forms.Label
    Friend WithEvents lblDniZasiłkuOpiekuńczego As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents btnZobaczWyliczenieOpiekuńczego As System.Windows.Forms.Button
    Friend WithEvents lblZasiłekOpiekuńczy As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents lblWykrzyknik1 As System.Windows.Forms.Label
    Friend WithEvents btnDrukuj As System.Windows.Forms.Button
End Class
