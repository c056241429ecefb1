''' <summary>
''' Shows how sick pay is worked out, reading the 80% and 100% day counts and the base pay from
''' labels on the default instance of frmKalkulatorWynagrodzeń when this form loads, so those labels
''' must already hold values. Each part turns a base into a daily rate by dividing by 30 and
''' multiplies it by its days, and the two amounts are added into one total.
''' </summary>
Public Class frmZobaczWyliczenieWynagrodzenia

    Private Sub BtnZakończ_Click(sender As System.Object, e As System.EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub

    Private Sub frmZobaczWyliczenieWynagrodzenia_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim DniChoroby80, DniChoroby100 As Integer
        Dim PodstawaWynagrodzeniaChorobowego As Double
        Dim ProcentPodstawyWynagrodzeniaChorobowego, DziennaPodstawaWynagrodzeniaChorobowego As Double
        Dim DziennaPodstawaWynagrodzeniaChorobowego100 As Double
        Dim WynagrodzenieChorobowe, WynagrodzenieChorobowe100, SumaWynagrodzenieChorobowe As Double


        ' If a label's text does not parse, TryParse leaves the value at zero, so that part shows
        ' zero and its calculation block below is skipped.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, DniChoroby80)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, DniChoroby100)
        Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaWynagrodzenie.Text, PodstawaWynagrodzeniaChorobowego)
        lblPodstawaWynagrodzenia.Text = PodstawaWynagrodzeniaChorobowego.ToString("n2")
        lblDni80.Text = DniChoroby80.ToString("n0")
        lblDni100.Text = DniChoroby100.ToString("n0")

        If DniChoroby80 > 0 Then
            ' Format returns a string rounded to two places, which is converted back to Double, so
            ' each step is rounded. For example, a base of 3000 gives 2400.00, then 80.00 a day,
            ' and 400.00 for 5 days.
            ProcentPodstawyWynagrodzeniaChorobowego = Format((PodstawaWynagrodzeniaChorobowego * 0.8), "0.00")
            lblProcentPodstaw80.Text = ProcentPodstawyWynagrodzeniaChorobowego.ToString("n2")
            DziennaPodstawaWynagrodzeniaChorobowego = Format((ProcentPodstawyWynagrodzeniaChorobowego / 30), "0.00")
            lblDzienna80.Text = DziennaPodstawaWynagrodzeniaChorobowego.ToString("n2")
            WynagrodzenieChorobowe = Format(DziennaPodstawaWynagrodzeniaChorobowego * DniChoroby80, "0.00")
            lblWynagrodzenie80.Text = WynagrodzenieChorobowe.ToString("n2")
        End If

        If DniChoroby100 > 0 Then
            lblProcentPodstawy100.Text = PodstawaWynagrodzeniaChorobowego.ToString("n2")
            DziennaPodstawaWynagrodzeniaChorobowego100 = Format((PodstawaWynagrodzeniaChorobowego / 30), "0.00")
            lblDzienna100.Text = DziennaPodstawaWynagrodzeniaChorobowego100.ToString("n2")
            WynagrodzenieChorobowe100 = Format(DziennaPodstawaWynagrodzeniaChorobowego100 * DniChoroby100, "0.00")
            lblWynagrodzenie100.Text = WynagrodzenieChorobowe100.ToString("n2")
        End If

        ' An amount whose block was skipped stays at zero, so the total counts only the parts that
        ' have days.
        SumaWynagrodzenieChorobowe = WynagrodzenieChorobowe + WynagrodzenieChorobowe100
        lblWynagrodzenieChorobowe.Text = SumaWynagrodzenieChorobowe.ToString("n2")

    End Sub

End Class
