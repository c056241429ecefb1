' When the form loads, it reads day counts from labels on frmKalkulatorWynagrodzeń and uses them
' to turn two groups of twelve monthly input boxes on or off. The four counts
' lblDniZasiłkuChorobowego70, 80, 100 and lblDniZasiłkuOpiekuńczego control the
' txtStałeZasiłekMiesiąc1–12 group. The two counts lblDniWynagrodzeniaChorobowego80 and 100
' control the txtStałeWynagrodzenieMiesiąc1–12 group. When a group is turned off, its inputs and
' its matching lblPodstawa… labels are also set to "0,00". The handler calls WpisMiesięcy before
' this logic and AktywacjaPrzycisku after it.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnWypełnijKwoty As System.Windows.Forms.Button

    ''' <summary>
    ''' Load fires once per form instance, so the enabled state is settled from whatever the source
    ''' labels show at that moment.
    ''' </summary>
    Private Sub frmSkładnikiMiesięczne_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        WpisMiesięcy()

        ' Each count starts at 0. Integer.TryParse writes 0 when a label is empty or not an
        ' integer, so an unreadable label counts as zero days.
        Dim lwm_Dni70 As Integer
        Dim lwm_Dni80 As Integer
        Dim lwm_Dni100 As Integer
        Dim lwm_DniOpiekuńczy As Integer

        ' The "b" counts drive only the second group and are read only after the first group is
        ' settled.
        Dim lwm_Dni80b As Integer
        Dim lwm_Dni100b As Integer

        ' frmKalkulatorWynagrodzeń is reached through its form name, which is Visual Basic's
        ' default instance, so the values come from that instance's labels as they currently
        ' stand.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, lwm_Dni70)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, lwm_Dni80)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, lwm_Dni100)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, lwm_DniOpiekuńczy)

        ' The group stays enabled if any one count is nonzero. For example, labels reading "0",
        ' "", "abc" and "0" all parse to 0, so the group is disabled. If only
        ' lblDniZasiłkuChorobowego80 reads "3", all twelve boxes stay enabled.
        If lwm_Dni70 = 0 And lwm_Dni80 = 0 And lwm_Dni100 = 0 And lwm_DniOpiekuńczy = 0 Then
            Me.txtStałeZasiłekMiesiąc1.Enabled = False
            Me.txtStałeZasiłekMiesiąc2.Enabled = False
            Me.txtStałeZasiłekMiesiąc3.Enabled = False
            Me.txtStałeZasiłekMiesiąc4.Enabled = False
            Me.txtStałeZasiłekMiesiąc5.Enabled = False
            Me.txtStałeZasiłekMiesiąc6.Enabled = False
            Me.txtStałeZasiłekMiesiąc7.Enabled = False
            Me.txtStałeZasiłekMiesiąc8.Enabled = False
            Me.txtStałeZasiłekMiesiąc9.Enabled = False
            Me.txtStałeZasiłekMiesiąc10.Enabled = False
            Me.txtStałeZasiłekMiesiąc11.Enabled = False
            Me.txtStałeZasiłekMiesiąc12.Enabled = False
            ' Besides disabling the fields, this overwrites their text, so a disabled month holds
            ' only "0,00", written with a comma as the decimal separator.
            Me.txtStałeZasiłekMiesiąc1.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc2.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc3.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc4.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc5.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc6.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc7.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc8.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc9.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc10.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc11.Text = "0,00"
            Me.txtStałeZasiłekMiesiąc12.Text = "0,00"


            ' The lblPodstawaStałeZasiłekMiesiąc labels are zeroed together with their inputs, so
            ' each month's label and box agree while the group is off.
            Me.lblPodstawaStałeZasiłekMiesiąc1.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc2.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc3.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc4.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc5.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc6.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc7.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc8.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc9.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc10.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc11.Text = "0,00"
            Me.lblPodstawaStałeZasiłekMiesiąc12.Text = "0,00"

        Else

            ' This branch only enables the boxes. It leaves their text and the lblPodstawa labels
            ' as they are, so nothing here resets an existing amount.
            Me.txtStałeZasiłekMiesiąc1.Enabled = True
            Me.txtStałeZasiłekMiesiąc2.Enabled = True
            Me.txtStałeZasiłekMiesiąc3.Enabled = True
            Me.txtStałeZasiłekMiesiąc4.Enabled = True
            Me.txtStałeZasiłekMiesiąc5.Enabled = True
            Me.txtStałeZasiłekMiesiąc6.Enabled = True
            Me.txtStałeZasiłekMiesiąc7.Enabled = True
            Me.txtStałeZasiłekMiesiąc8.Enabled = True
            Me.txtStałeZasiłekMiesiąc9.Enabled = True
            Me.txtStałeZasiłekMiesiąc10.Enabled = True
            Me.txtStałeZasiłekMiesiąc11.Enabled = True
            Me.txtStałeZasiłekMiesiąc12.Enabled = True
        End If

        ' This second group is independent of the four counts above. If lblDniZasiłkuChorobowego70
        ' reads "5" and both labels here read "0", the first group is enabled and this one is
        ' disabled.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, lwm_Dni80b)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, lwm_Dni100b)


        ' Like the first group, this one is enabled if either count is nonzero. An unparsable
        ' label again counts as 0.
        If lwm_Dni80b = 0 And lwm_Dni100b = 0 Then
            Me.txtStałeWynagrodzenieMiesiąc1.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc2.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc3.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc4.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc5.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc6.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc7.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc8.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc9.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc10.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc11.Enabled = False
            Me.txtStałeWynagrodzenieMiesiąc12.Enabled = False

            ' The disabled inputs get the same "0,00" text as the first group.
            Me.txtStałeWynagrodzenieMiesiąc1.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc2.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc3.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc4.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc5.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc6.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc7.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc8.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc9.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc10.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc11.Text = "0,00"
            Me.txtStałeWynagrodzenieMiesiąc12.Text = "0,00"

            ' These labels are cleared along with the inputs, which keeps each disabled month
            ' consistent with its label.
            Me.lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "0,00"
            Me.lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "0,00"
        Else

            ' As in the first group, enabling here keeps the existing text and labels.
            Me.txtStałeWynagrodzenieMiesiąc1.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc2.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc3.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc4.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc5.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc6.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc7.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc8.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc9.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc10.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc11.Enabled = True
            Me.txtStałeWynagrodzenieMiesiąc12.Enabled = True
        End If

        ' AktywacjaPrzycisku runs only after both groups have their final enabled state and text.
        AktywacjaPrzycisku()

    End Sub
End Class
