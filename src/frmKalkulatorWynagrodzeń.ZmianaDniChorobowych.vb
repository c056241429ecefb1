' Keeps the payroll calculator's dependent input fields in step with the sick-leave day counts
' held on frmZwolnienia. One handler, wired to the TextChanged events of six day-count labels on
' this form, reads those counts rather than the label text and sorts them into two groups: benefit
' days (the 70, 80 and 100 percent counts plus the care count) and sick-pay days (the 80 and 100
' percent counts). For each group it either locks and zeroes the related fields on the monthly,
' quarterly, annual and variable component forms, or only unlocks them. It then does the same
' again for the variable-component form and enables or disables the copy buttons from the benefit
' group alone. Only after all fields are set does it run WyliczWynagrodzenie, WyliczZasiłek and
' WyliczOpiekuńczy, so those routines start from the state just written.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits Form

    'PRYWATNE ZDARZENIA FORMULARZA

#Region "ZMIANA NA CHOROBOWYCH"

''' <summary>
''' A change to any of the six labels runs the whole routine. The sender and e arguments are not
''' used, and the text of the labels is never read, so the labels only act as triggers. The result
''' depends entirely on the counts read from frmZwolnienia. Each branch sets its target fields
''' outright rather than toggling them, so the state of those fields does not depend on which label
''' fired or how many fired before.
''' </summary>
Private Sub lblDniWynagrodzeniaZasiłkuChorobowegoX_TextChanged(sender As Object, e As EventArgs) Handles lblDniWynagrodzeniaChorobowego100.TextChanged, lblDniWynagrodzeniaChorobowego80.TextChanged, lblDniZasiłkuChorobowego100.TextChanged, lblDniZasiłkuChorobowego80.TextChanged, lblDniZasiłkuChorobowego70.TextChanged, lblDniZasiłkuOpiekuńczego.TextChanged
    'FORMULARZ SKALNIKÓW MIESIĘCZNYCH

    Dim intIlośćDniWynagrodzChorob80, intIlośćDniWynagrodzChorob100, _
        intIlośćDniZasiłkuChorob70, intIlośćDniZasiłkuChorob80, intIlośćDniZasiłkuChorob100, _
        intIlośćDniZasiłkuOpiekuńczego As Integer

        '------------------------------------------------------ZASIŁKI CHOROBOWE
        'DOSTĘP DO WYNIKÓW

        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuChorob70, intIlośćDniZasiłkuChorob70)
        ' When a value cannot be read as a whole number, Integer.TryParse returns False and leaves
        ' its output at 0. The return value is ignored here, so an empty or non-numeric count is
        ' treated as zero days and pushes the check below toward the locking branch. For example,
        ' "5" gives 5, while "" and "2,5" both give 0.
        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuChorob80, intIlośćDniZasiłkuChorob80)
        ' The 100 percent count is one of four values that are tested together below. Any one of
        ' them being nonzero means benefit days are present.
        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuChorob100, intIlośćDniZasiłkuChorob100)
        ' The care count belongs to the same group as the three sickness-benefit counts. With 0, 0
        ' and 0 sickness days and 3 care days, the all-zero check below is false, so control goes
        ' to the unlocking branch.
        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuOpiekuńczego, intIlośćDniZasiłkuOpiekuńczego)

        'CZY MAMY CHOROBOWE?
        If ((intIlośćDniZasiłkuChorob70 = 0) And (intIlośćDniZasiłkuChorob80 = 0) And _
        (intIlośćDniZasiłkuChorob100 = 0 And (intIlośćDniZasiłkuOpiekuńczego = 0))) _
        Then
            'NIE! NIE MAMY CHOROBOWYCH

            'ODNIESIENIE ZABLOKOWANE (stałe)
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc1.Enabled = False
            ' All four benefit counts are zero on this path. The twelve monthly fixed-component
            ' benefit boxes are therefore disabled, so nothing can be typed into them while no
            ' benefit days exist.
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc2.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc3.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc4.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc5.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc6.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc7.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc8.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc9.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc10.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc11.Enabled = False
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc12.Enabled = False

            ' After the boxes are disabled, any earlier figure in them is replaced by "0,00"
            ' before the calculation calls at the end of the routine. The zero uses a comma as its
            ' decimal separator, like every other zero value written in this routine.
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc1.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc2.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc3.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc4.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc5.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc6.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc7.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc8.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc9.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc10.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc11.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc12.Text = "0,00"


            ' The twelve per-month base labels on the same form are reset to the same zero text.
            ' This way no base amount stays on screen once the amounts themselves are cleared.
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc1.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc2.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc3.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc4.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc5.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc6.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc7.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc8.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc9.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc10.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc11.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc12.Text = "0,00"

            'ODNIESIENIE ZABLOKOWANE (kwartalne)
            frmSkładnikiKwartalne.txtZasiłekUzupełniane1.Text = ""
            ' The quarterly benefit boxes, both the Uzupełniane set and the Przyjmowane set of
            ' four, are cleared to an empty string rather than to "0,00" as on the monthly form.
            ' Anything that reads them later finds blank text, not a number, while no benefit days
            ' exist.
            frmSkładnikiKwartalne.txtZasiłekUzupełniane2.Text = ""
            frmSkładnikiKwartalne.txtZasiłekUzupełniane3.Text = ""
            frmSkładnikiKwartalne.txtZasiłekUzupełniane4.Text = ""
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane1.Text = ""
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane2.Text = ""
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane3.Text = ""
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane4.Text = ""
            ' On this form the boxes are disabled after they are cleared, the reverse of the
            ' monthly block. Setting Text works whether or not a box is enabled, so both orders
            ' end in the same empty, locked state.
            frmSkładnikiKwartalne.txtZasiłekUzupełniane1.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekUzupełniane2.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekUzupełniane3.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekUzupełniane4.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane1.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane2.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane3.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane4.Enabled = False

            'ODNIESIENIE ZABLOKOWANE (roczne)
            frmSkładnkiRoczne.txtZasiłekUzupełniane1.Enabled = False
            ' The annual form has a single pair of benefit boxes, and they are locked in the same
            ' way as the quarterly ones.
            frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Enabled = False
            ' The annual pair is cleared to empty text like the quarterly boxes, while the single
            ' annual benefit base label below gets "0,00".
            frmSkładnkiRoczne.txtZasiłekUzupełniane1.Text = ""
            frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Text = ""
            ' This is the only benefit base label on the annual form, and it is reset to the same
            ' zero text as the monthly base labels.
            frmSkładnkiRoczne.lblPodstawaZasiłekRoczne.Text = "0,00"

        Else
            'TAK! MAMY CHOROBOWE

            'ODNIESIENIE ODBLOKOWANE (stałe)
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc1.Enabled = True
            ' When at least one benefit count is nonzero, the monthly boxes are only re-enabled
            ' and their text is left alone. After an earlier locking pass they therefore still
            ' show "0,00" until the user or other code writes a new value.
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc2.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc3.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc4.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc5.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc6.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc7.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc8.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc9.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc10.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc11.Enabled = True
            frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc12.Enabled = True

            'ODNIESIENIE ODBLOKOWANE (kwartalne)
            frmSkładnikiKwartalne.txtZasiłekUzupełniane1.Enabled = True
            ' The quarterly boxes are re-enabled in the same way. If an earlier locking pass
            ' emptied them, they stay empty here.
            frmSkładnikiKwartalne.txtZasiłekUzupełniane2.Enabled = True
            frmSkładnikiKwartalne.txtZasiłekUzupełniane3.Enabled = True
            frmSkładnikiKwartalne.txtZasiłekUzupełniane4.Enabled = True
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane1.Enabled = True
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane2.Enabled = True
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane3.Enabled = True
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane4.Enabled = True

            'ODNIESIENIE ODBLOKOWANE (roczne)
            frmSkładnkiRoczne.txtZasiłekUzupełniane1.Enabled = True
            ' The annual pair is unlocked last. Its base label is not touched in this branch, so
            ' it keeps whatever it last showed.
            frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Enabled = True

        End If

        '--------------------------------------------------------WYNAGRODZENIE CHOROBOWE
        'DOSTĘP DO WYNIKÓW

        Integer.TryParse(frmZwolnienia.intIlośćDniWynagrodzChorob80, intIlośćDniWynagrodzChorob80)
        ' Only the 80 and 100 percent sick-pay counts are read for this group, so benefit or care
        ' days alone never unlock the sick-pay fields. For example, 0 and 0 here together with 4
        ' care days locks every sick-pay field while the benefit fields above stay open.
        Integer.TryParse(frmZwolnienia.intIlośćDniWynagrodzChorob100, intIlośćDniWynagrodzChorob100)

        'CZY MAMY ZWOLNIENIE?
        If (intIlośćDniWynagrodzChorob80 = 0) And (intIlośćDniWynagrodzChorob100 = 0) Then
            'NIE! NIE MAMY ZWOLNIENIA

            'ODNIESIENIE ZABLOKOWANE (stałe)
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc1.Enabled = False
            ' With both sick-pay counts at zero, the twelve monthly sick-pay boxes are locked.
            ' This block mirrors the monthly benefit block field for field.
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc2.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc3.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc4.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc5.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc6.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc7.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc8.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc9.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc10.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc11.Enabled = False
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc12.Enabled = False

            ' After locking, the boxes are zeroed to "0,00", so earlier entries do not carry over
            ' into the calculation calls at the end.
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc12.Text = "0,00"

            ' The per-month sick-pay base labels are reset along with the amounts, in the same
            ' zero text.
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "0,00"


            'ODNIESIENIE ZABLOKOWANE (kwartalne)
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane1.Text = ""
            ' The quarterly sick-pay boxes are set to an empty string, as in the quarterly benefit
            ' block, not to "0,00".
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane2.Text = ""
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane3.Text = ""
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane4.Text = ""
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane1.Text = ""
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane2.Text = ""
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane3.Text = ""
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane4.Text = ""
            ' The boxes are locked after they are cleared, in the same order as the quarterly
            ' benefit boxes.
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane1.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane2.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane3.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane4.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane1.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane2.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane3.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane4.Enabled = False

            'ODNIESIENIE ZABLOKOWANE (roczne)
            frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Enabled = False
            ' The annual sick-pay pair is locked together with the quarterly boxes, so every
            ' period form is closed at the same time.
            frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Enabled = False
            ' The annual pair is cleared to empty text, while the annual sick-pay base label right
            ' after it gets "0,00".
            frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Text = ""
            frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Text = ""
            frmSkładnkiRoczne.lblPodstawaWynagrodzenieRoczne.Text = "0,00"

        Else
            'TAK! MAMY ZWOLNIENIA

            'ODNIESIENIE ODBLOKOWANE (stałe)
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc1.Enabled = True
            ' Unlocking changes Enabled only. Monthly sick-pay values zeroed by an earlier locking
            ' pass stay "0,00" until someone replaces them.
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc2.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc3.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc4.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc5.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc6.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc7.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc8.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc9.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc10.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc11.Enabled = True
            frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc12.Enabled = True


            'ODNIESIENIE ODBLOKOWANE (kwartalne)
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane1.Enabled = True
            ' The quarterly sick-pay boxes are reopened without touching their text, so any that
            ' were blanked stay blank.
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane2.Enabled = True
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane3.Enabled = True
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane4.Enabled = True
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane1.Enabled = True
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane2.Enabled = True
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane3.Enabled = True
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane4.Enabled = True

            'ODNIESIENIE ODBLOKOWANE (roczne)
            frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Enabled = True
            ' The annual pair is unlocked, and the annual sick-pay base label is left as it is.
            frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Enabled = True

        End If

        '--------------------------------------RESZTA

        'WARIACJA NA ZASIŁKI OPIEKUŃCZE

        'DOSTĘP DO WYNIKÓW

        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuChorob70, intIlośćDniZasiłkuChorob70)
        ' The benefit counts are parsed again from the same sources into the same locals. This
        ' gives the values read at the top unless those sources changed in the meantime. The
        ' variable-component form is then handled with the same four-way zero check.
        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuChorob80, intIlośćDniZasiłkuChorob80)
        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuChorob100, intIlośćDniZasiłkuChorob100)
        ' Care days again count toward the benefit group here. The variable form's benefit fields
        ' are therefore locked or unlocked on the same basis as the monthly, quarterly and annual
        ' ones above.
        Integer.TryParse(frmZwolnienia.intIlośćDniZasiłkuOpiekuńczego, intIlośćDniZasiłkuOpiekuńczego)

        'CZY MAMY CHOROBOWE?
        If ((intIlośćDniZasiłkuChorob70 = 0) And (intIlośćDniZasiłkuChorob80 = 0) And _
        (intIlośćDniZasiłkuChorob100 = 0 And (intIlośćDniZasiłkuOpiekuńczego = 0))) _
        Then
            'NIE! NIE MAMY CHOROBOWYCH

            'ODNIESIENIE ZABLOKOWANE 
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc1.Enabled = False
            ' When no benefit days exist, all twelve Zmienne benefit boxes on the variable form
            ' are locked.
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc2.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc3.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc4.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc5.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc6.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc7.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc8.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc9.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc10.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc11.Enabled = False
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc12.Enabled = False
            ' The twelve Faktyczny benefit boxes are locked in the same branch. Both branches set
            ' both sets, so after this routine the two sets always share one enabled state.
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc1.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc2.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc3.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc4.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc5.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc6.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc7.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc8.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc9.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc10.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc11.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc12.Enabled = False

            ' Both sets are then zeroed to "0,00", the same text the monthly form uses, rather
            ' than the empty string used on the quarterly and annual forms.
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc12.Text = "0,00"
            ' The Faktyczny boxes are zeroed as well, so no actual amount from an earlier entry
            ' survives while the group is locked.
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc12.Text = "0,00"

            ' The variable form's twelve per-month benefit labels are reset to zero together with
            ' the boxes.
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc12.Text = "0,00"

            ' Assigning Nothing to a Color gives Color.Empty, which makes each box fall back to
            ' its default background. This drops any background colour assigned to these boxes
            ' before.
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc1.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc2.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc3.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc4.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc5.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc6.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc7.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc8.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc9.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc10.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc11.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc12.BackColor = Nothing
            ' The Faktyczny boxes get the same background reset, so both sets look alike once they
            ' are locked.
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc1.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc2.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc3.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc4.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc5.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc6.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc7.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc8.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc9.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc10.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc11.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc12.BackColor = Nothing
        Else

            'TAK! MAMY CHOROBOWE

            'ODNIESIENIE ODBLOKOWANE
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc1.Enabled = True
            ' Unlocking restores Enabled only. Text, labels and background colours are left as the
            ' last locking pass or the user set them.
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc2.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc3.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc4.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc5.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc6.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc7.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc8.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc9.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc10.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc11.Enabled = True
            frmSkładnikiZmienne.txtZmienneZasiłekMiesiąc12.Enabled = True
            ' The Faktyczny set is unlocked together with the Zmienne set, keeping the two in the
            ' same enabled state.
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc1.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc2.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc3.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc4.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc5.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc6.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc7.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc8.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc9.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc10.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc11.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktycznyZasiłekMiesiąc12.Enabled = True
        End If

        'WARIACJE NA WYNAGRODZENIA

        'DOSTĘP DO WYNIKÓW

        Integer.TryParse(frmZwolnienia.intIlośćDniWynagrodzChorob80, intIlośćDniWynagrodzChorob80)
        ' The sick-pay counts are parsed again for the variable form's sick-pay fields. As in the
        ' earlier sick-pay block, only the 80 and 100 percent counts decide the branch.
        Integer.TryParse(frmZwolnienia.intIlośćDniWynagrodzChorob100, intIlośćDniWynagrodzChorob100)

        'CZY MAMY CHOROBOWE?
        If (intIlośćDniWynagrodzChorob80 = 0) And (intIlośćDniWynagrodzChorob100 = 0) Then
            'NIE! NIE MAMY CHOROBOWYCH

            'ODNIESIENIE ZABLOKOWANE 
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc1.Enabled = False
            ' With no sick-pay days, the twelve Zmienne sick-pay boxes are locked, mirroring the
            ' variable-form benefit block.
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc2.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc3.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc4.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc5.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc6.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc7.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc8.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc9.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc10.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc11.Enabled = False
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc12.Enabled = False
            ' The twelve Faktyczne sick-pay boxes are locked in the same branch, so the two sets
            ' stay in the same enabled state.
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Enabled = False
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Enabled = False

            ' Both sets are zeroed to "0,00" before the calculation calls run.
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
            ' The Faktyczne boxes are zeroed too, matching the Zmienne ones.
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text = "0,00"

            ' The per-month sick-pay labels on the variable form are reset to the same zero text.
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc3.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc4.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc5.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc7.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc8.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc9.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc10.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc11.Text = "0,00"
            frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc12.Text = "0,00"

            ' Nothing, which becomes Color.Empty, returns each box to its default background and
            ' drops any colour assigned before.
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc1.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc2.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc3.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc4.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc5.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc6.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc7.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc8.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc9.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc10.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc11.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc12.BackColor = Nothing
            ' The Faktyczne boxes get the same background reset.
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc1.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc2.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc4.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc5.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc6.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc7.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc8.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc9.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc10.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc11.BackColor = Nothing
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc12.BackColor = Nothing
        Else
            'TAK! MAMY CHOROBOWE

            'ODNIESIENIE ODBLOKOWANE
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc1.Enabled = True
            ' When either sick-pay count is nonzero, the Zmienne boxes are only re-enabled. Their
            ' zeroed text and reset colours stay until they are changed.
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc2.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc3.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc4.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc5.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc6.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc7.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc8.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc9.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc10.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc11.Enabled = True
            frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc12.Enabled = True
            ' The Faktyczne sick-pay boxes are re-enabled together with the Zmienne ones.
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc4.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc5.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc7.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc8.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc9.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc10.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc11.Enabled = True
            frmSkładnikiZmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc12.Enabled = True

        End If

        'PRZYCISKI PRZEPISZ
        If (intIlośćDniZasiłkuChorob70 > 0 Or intIlośćDniZasiłkuChorob80 > 0 Or intIlośćDniZasiłkuChorob100 > 0 Or intIlośćDniZasiłkuOpiekuńczego > 0) Then
            ' The copy buttons depend only on the benefit group. With no benefit or care days but,
            ' say, 6 days of sick pay at 80 percent, the Else branch runs and all seven buttons
            ' are disabled even though the sick-pay fields are open. This test uses > 0 while the
            ' checks above use = 0. A negative count therefore unlocks the fields above but leaves
            ' these buttons disabled.
            frmSkładnikiKwartalne.btnPrzepisz.Enabled = True
            frmSkładnikiKwartalne.btnPrzepisz2.Enabled = True
            frmSkładnkiRoczne.btnPrzepisz.Enabled = True
            frmSkładnkiRoczne.btnPrzepisz2.Enabled = True
            frmSkładnikiMiesięczne.btnPrzepisz.Enabled = True
            frmSkładnikiZmienne.btnPrzepisz.Enabled = True
            frmSkładnikiZmienne.btnPrzepiszFaktyczne.Enabled = True
        Else
            ' The Else branch disables the same seven buttons across the four forms, so the two
            ' branches always switch them as one set.
            frmSkładnikiKwartalne.btnPrzepisz.Enabled = False
            frmSkładnikiKwartalne.btnPrzepisz2.Enabled = False
            frmSkładnkiRoczne.btnPrzepisz.Enabled = False
            frmSkładnkiRoczne.btnPrzepisz2.Enabled = False
            frmSkładnikiMiesięczne.btnPrzepisz.Enabled = False
            frmSkładnikiZmienne.btnPrzepisz.Enabled = False
            frmSkładnikiZmienne.btnPrzepiszFaktyczne.Enabled = False
        End If

        'WYWOŁANIE FUNKCJI WYLICZAJĄCYCH
        WyliczWynagrodzenie()
        ' The benefit calculation runs after the sick-pay calculation, and both see the same field
        ' state set above.
        WyliczZasiłek()
        ' The care-benefit calculation runs last of the three, once the benefit fields have been
        ' handled on every form.
        WyliczOpiekuńczy()

End Sub

#End Region

End Class
