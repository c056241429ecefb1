' Computes a gross-to-net salary breakdown on a Windows form: employee and employer social
' contributions, the health contribution, the income-tax advance, the two funds and the total
' employer cost. The option controls set shared fields such as kup, Stawka, KwotaZmniejszjąca and
' Stopa, then call BruttoToNetto to recompute. Zerowanie runs the same calculation chain with
' Brutto forced to 0, which resets every output label. Ogranicznie takes the year chosen on
' frmZwolnienia together with either earlier months' pay or income from other employers, and works
' out how much of this month's Brutto stays under the annual cap OgraniczenieRok. It keeps the
' result in Limit and lblLimit. The cap tab is removed at load and added back only when
' chbOgraniczenie is checked and Brutto is set; lblLimit is then passed on to frmPierwszyMiesiąc.
Imports System.Math
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form


    'zamiejsowy lub miesjscowy
    Private Sub rdbMiejscowy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbMiejscowy.Click

        ' This parse header repeats in every option handler below. When TryParse fails, test1
        ' becomes 0, so the salary is kept in the shared field test as text, "0" for a non-numeric
        ' label.
        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then
            ' A RadioButton is already checked by the time Click fires, so the first branch is the
            ' usual one. The value set in kup is what BruttoToNetto gets to use.
            If rdbMiejscowy.Checked Then
                kup = 111.25
                BruttoToNetto()
            Else
                kup = 139.06
                BruttoToNetto()
            End If

        Else

        End If

    End Sub

    Private Sub rdbZamiejscowy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbZamiejscowy.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then
            ' This mirrors rdbMiejscowy_Click with the two kup amounts swapped, so both handlers
            ' agree on which amount belongs to which button.
            If rdbZamiejscowy.Checked Then
                kup = 139.06
                BruttoToNetto()
            Else
                kup = 111.25
                BruttoToNetto()
            End If

        Else

        End If

    End Sub

    Private Sub rdbKUPBrak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbKUPBrak.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then
            ' A checked rdbKUPBrak zeroes kup. Otherwise the amount falls back to the same choice
            ' the two location radio buttons make.
            Select Case rdbKUPBrak.Checked
                Case True
                    kup = 0
                    BruttoToNetto()
                Case Else

                    Select Case rdbZamiejscowy.Checked
                        Case True
                            kup = 139.06
                            BruttoToNetto()
                        Case Else
                            kup = 111.25
                            BruttoToNetto()
                    End Select
            End Select

        Else

        End If

    End Sub

    Private Sub chbKwotaZmniejszająca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbKwotaZmniejszająca.Click


        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then
            ' The reducing amount is subtracted from the tax after the rate is applied (see
            ' Zerowanie), so 0 here means the rate applies in full.
            If chbKwotaZmniejszająca.Checked Then
                KwotaZmniejszjąca = 46.33
                BruttoToNetto()
            Else
                KwotaZmniejszjąca = 0
                BruttoToNetto()
            End If

        Else

        End If

    End Sub

    Private Sub rdbStawka18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStawka18.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then
            ' Stawka is a fraction, not a percent. BruttoToNetto multiplies it by the taxable
            ' income.
            If rdbStawka18.Checked Then
                Stawka = 0.18
                BruttoToNetto()
            Else
                Stawka = 0.32
                BruttoToNetto()
            End If

        Else

        End If

    End Sub

    Private Sub rdbStawka32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStawka32.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then
            ' This is the counterpart of rdbStawka18_Click, keeping Stawka in step whichever of
            ' the two buttons is clicked.
            If rdbStawka32.Checked Then
                Stawka = 0.32
                BruttoToNetto()
            Else
                Stawka = 0.18
                BruttoToNetto()
            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Runs the whole calculation with Brutto set to 0, so every label shows a zero-based result
    ''' while the current option controls still decide what is shown. For example, Dochód becomes
    ''' max(0, 0 − kup) = 0, and the tax becomes max(0, 0 − 46.33) = 0.
    ''' </summary>
    Public Function Zerowanie()

        Brutto = 0
        lblProcent.Text = ""

        If Brutto < 0 Or Brutto > 286934.27 Then
            MsgBox("Wynagrodzenie brutto musi być większe od 0 i mniejsze od 286.934,28")
            Zerowanie()
            Exit Function
        End If

        ' A year outside 2012 to 2019 leaves OgraniczenieRok at whatever value it held before.
        Select Case frmZwolnienia.intRok

            Case 2012
                OgraniczenieRok = 105780

            Case 2013
                OgraniczenieRok = 111390

            Case 2014
                OgraniczenieRok = 112380

            Case 2015
                OgraniczenieRok = 118770

            Case 2016
                OgraniczenieRok = 121650

            Case 2017
                OgraniczenieRok = 127890

            Case 2018
                OgraniczenieRok = 133290

            Case 2019
                OgraniczenieRok = 142950

        End Select
        'Jeżeli Emerytalne i Rentowe liczone
        If chbEmerytalneRentowe.Checked Then
            chbEmerytalneRentowe.Text = "TAK"
            If Brutto <= OgraniczenieRok Then
                lblOgraniczoneEmerytRent.Text = ""
                lblOgraniczoneZdrRent1.Text = ""
                lblOgraniczone2.Text = ""
                lblOgraniczone3.Text = ""

                ' Each amount is formatted to two decimals, written to its label and then parsed
                ' back from that label, so later sums use exactly the displayed rounded values.
                ' Format and CDbl both follow the current culture, so the round trip matches.
                Emerytalne = CDbl(Format(CDbl(Brutto * 0.0976), "0.00"))

            Else
                lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                lblOgraniczone2.Text = "! Ograniczone !"
                lblOgraniczone3.Text = "! Ograniczone !"
                ' Above the cap, the base is OrganiczenieRok itself rather than Brutto. For
                ' example, with a cap of 142950 the amount is 142950 × 0.0976 = 13951.92.
                Emerytalne = CDbl(Format(CDbl(OgraniczenieRok * 0.0976), "0.00"))
            End If

            lblEmerytalne.Text = Format(CDbl(Emerytalne), "0.00")
            ' The employer's part of Emerytalne is the same amount as the employee's part.
            lblEmerytalnePracod.Text = Format(CDbl(Emerytalne), "0.00")

            Emerytalne = CDbl(lblEmerytalne.Text)
            EmerytalnePracodawcy = CDbl(lblEmerytalnePracod.Text)

            If Brutto <= OgraniczenieRok Then
                ' Here the employee pays 1.5% and the employer 6.5% of the same base.
                Rentowe = CDbl(Format(CDbl(Brutto * 0.015), "0.00"))
                RentowePracodawcy = CDbl(Format(CDbl(Brutto * 0.065), "0.00"))
            Else
                Rentowe = CDbl(Format(CDbl(OgraniczenieRok * 0.015), "0.00"))
                RentowePracodawcy = CDbl(Format(CDbl(OgraniczenieRok * 0.065), "0.00"))
            End If

            lblRentowe.Text = Format(CDbl(Rentowe), "0.00")
            lblRentowePracod.Text = Format(CDbl(RentowePracodawcy), "0.00")

            Rentowe = CDbl(lblRentowe.Text)
            RentowePracodawcy = CDbl(lblRentowePracod.Text)
        Else
            chbEmerytalneRentowe.Text = "NIE"
            lblOgraniczoneEmerytRent.Text = ""
            lblOgraniczoneZdrRent1.Text = ""
            lblOgraniczone2.Text = ""
            lblOgraniczone3.Text = ""
            Emerytalne = 0
            Rentowe = 0
            EmerytalnePracodawcy = 0
            RentowePracodawcy = 0
            lblEmerytalne.Text = Format(CDbl(Emerytalne), "0.00")
            lblRentowe.Text = Format(CDbl(Rentowe), "0.00")
            lblRentowePracod.Text = Format(CDbl(RentowePracodawcy), "0.00")
            lblEmerytalnePracod.Text = Format(CDbl(EmerytalnePracodawcy), "0.00")
        End If

        ' This one is taken from the full Brutto, with no cap applied.
        Dim Chorobowe As Double = CDbl(Format(CDbl(Brutto * 0.0245), "0.00"))

        lblChorobowe.Text = Format(CDbl(Chorobowe), "0.00")

        Chorobowe = CDbl(lblChorobowe.Text)

        ' SumaSpolecznego is the employee's social total. It is subtracted from Brutto both for
        ' the health base and for the taxable income.
        SumaSpolecznego = CDbl(Emerytalne + Rentowe + Chorobowe)
        lblSumaSpolecznego.Text = Format(CDbl(SumaSpolecznego), "0.00")
        SumaSpolecznego = CDbl(lblSumaSpolecznego.Text)

        Procent = 0
        lblProcent.Text = CStr(CDbl(Format(CDbl(Procent), "0.00")))
        ' Format "percent" multiplies by 100 again, so the value 0 shows as 0.00%.
        lblProcent.Text = Format(CDbl(lblProcent.Text) / 100, "percent") & " w brutto"

        'Ubezpieczenie wypadkowe
        Stopa = nmrStopa.Value
        lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & Convert.ToString(Format(Stopa, "0.00")) & ("%")
        ' Stopa is a percent taken from nmrStopa. For example, with Stopa 1.67 and Brutto 5000
        ' this gives 83.50.
        Wypadkowe = CDbl(Format(CDbl(Brutto * Convert.ToDouble(Stopa) / 100), "0.00"))
        lblWypadkowe.Text = Format(CDbl(Wypadkowe), "0.00")
        Wypadkowe = CDbl(lblWypadkowe.Text)

        ' The employer's social total is made of the employer pension part, the employer
        ' disability part and Wypadkowe.
        SumaSpołecznegoPracod = EmerytalnePracodawcy + RentowePracodawcy + Wypadkowe
        lblSumaSpołecznychPracod.Text = Format(CDbl(SumaSpołecznegoPracod), "0.00")
        SumaSpołecznegoPracod = CDbl(lblSumaSpołecznychPracod.Text)

        If chbFunduszPracy.Checked = True Then
            ' Each fund applies only while its checkbox is ticked. FunduszPracy is 2.45% and the
            ' other fund is 0.1% of Brutto.
            FunduszPracy = CDbl(Format(CDbl(Brutto * 0.0245), "0.00"))
            lblFunduszPracy.Text = Format(CDbl(FunduszPracy), "0.00")
            FunduszPracy = CDbl(lblFunduszPracy.Text)

        Else
            FunduszPracy = 0
            lblFunduszPracy.Text = Format(CDbl(FunduszPracy), "0.00")
            FunduszPracy = CDbl(lblFunduszPracy.Text)
        End If

        If chbFundGwarŚwiadPrac.Checked = True Then
            FunduszGwŚwPrac = CDbl(Format(CDbl(Brutto * 0.001), "0.00"))
            lblFGŚP.Text = Format(CDbl(FunduszGwŚwPrac), "0.00")
            FunduszGwŚwPrac = CDbl(lblFGŚP.Text)
        Else
            FunduszGwŚwPrac = 0
            lblFGŚP.Text = Format(CDbl(FunduszGwŚwPrac), "0.00")
            FunduszGwŚwPrac = CDbl(lblFGŚP.Text)
        End If

        SumaFunduszy = FunduszGwŚwPrac + FunduszPracy
        lblSumaFunduszy.Text = Format(CDbl(SumaFunduszy), "0.00")
        SumaFunduszy = CDbl(lblSumaFunduszy.Text)

        ' The health base is gross pay minus the employee's social total.
        Dim postawa As Double = CDbl(Brutto - SumaSpolecznego)
        lblPodstawaZdrowotnego.Text = Format(CDbl(postawa), "0.00")
        postawa = CDbl(lblPodstawaZdrowotnego.Text)

        Dim Zdrowotne As Double = CDbl(Format(CDbl(postawa * 0.09), "0.00"))
        lblZdrowotne.Text = Format(CDbl(Zdrowotne), "0.00")
        Zdrowotne = CDbl(lblZdrowotne.Text)

        ' Only rdbMiejscowy is looked at here; any other choice gives 139.06.
        If rdbMiejscowy.Checked Then
            kup = 111.25
        Else
            kup = 139.06
        End If


        ' The "0" format rounds the taxable income to whole units; for example 1888.70 becomes
        ' 1889. A negative result, where kup exceeds the remainder, is clamped to 0.
        Dochód = CDbl(Format(CDbl(Brutto - SumaSpolecznego - kup), "0"))
        If Dochód < 0 Then
            Dochód = 0
        Else
        End If
        lblDochód.Text = Format(CDbl(Dochód), "0")
        Dochód = CDbl(lblDochód.Text)

        If chbKwotaZmniejszająca.Checked = True Then
            KwotaZmniejszjąca = 46.33
        Else
            KwotaZmniejszjąca = 0
        End If

        If rdbStawka18.Checked = True Then
            Stawka = 0.18
        Else
            Stawka = 0.32
        End If

        ' Tax is the rate times the income minus the reducing amount. For example, 0.18 × 2000 −
        ' 46.33 = 313.67, and a negative result is clamped to 0.
        Dim PodatekDochodowy As Double = CDbl(Format(CDbl(Stawka * Dochód - KwotaZmniejszjąca), "0.00"))

        If PodatekDochodowy < 0 Then
            PodatekDochodowy = 0
        Else
        End If

        lblPodatekDochodowy.Text = Format(CDbl(PodatekDochodowy), "0.00")
        PodatekDochodowy = CDbl(lblPodatekDochodowy.Text)

        Dim ZdrowotneOdliczane As Double = CDbl(Format(CDbl(postawa * 0.0775), "0.00"))

        lblZdrowotneOdliczane.Text = Format(CDbl(ZdrowotneOdliczane), "0.00")

        ZdrowotneOdliczane = CDbl(lblZdrowotneOdliczane.Text)

        ' Both health amounts are capped at the tax. This keeps Zaliczka = PodatekDochodowy −
        ' ZdrowotneOdliczane from going negative.
        If Zdrowotne > PodatekDochodowy Then
            Zdrowotne = PodatekDochodowy
            lblZdrowotne.Text = Format(CDbl(Zdrowotne), "0.00")
        Else
        End If

        If ZdrowotneOdliczane > PodatekDochodowy Then
            ZdrowotneOdliczane = PodatekDochodowy
            lblZdrowotneOdliczane.Text = Format(CDbl(ZdrowotneOdliczane), "0.00")
        Else
        End If

        ' The advance is rounded to whole units before it is subtracted from Brutto for the
        ' pay-out amount.
        Dim Zaliczka As Double = CDbl(Format(CDbl(PodatekDochodowy - ZdrowotneOdliczane), "0"))

        lblZaliczka.Text = Format(CDbl(Zaliczka), "0")

        Zaliczka = CDbl(lblZaliczka.Text)


        KwotaDoWypłaty = CDbl(Brutto - SumaSpolecznego - Zdrowotne - Zaliczka)
        txtKwotaDoWypłaty.Text = Format(CDbl(KwotaDoWypłaty), "0.00")

        ' ZUSRazem adds the employee and employer social totals. ZUSRazem2 adds health and the
        ' funds on top of that.
        Dim ZUSRazem As Double = CDbl(SumaSpolecznego + SumaSpołecznegoPracod)
        lblSpoleczneRazem.Text = Format(CDbl(ZUSRazem), "0.00")


        lblZdrowotneRazem.Text = Format(CDbl(Zdrowotne), "0.00")
        lblFunduszeRazem.Text = Format(CDbl(SumaFunduszy), "0.00")

        Dim ZUSRazem2 As Double = CDbl(ZUSRazem + Zdrowotne + SumaFunduszy)

        lblZUSRazem.Text = Format(CDbl(ZUSRazem2), "0.00")
        lblBruttoKoszty.Text = Format(CDbl(Brutto), "0.00")
        Dim NarzutRazem As Double = CDbl(SumaFunduszy + SumaSpołecznegoPracod)
        lblNarzutRazem.Text = Format(CDbl(NarzutRazem), "0.00")

        ' The employer's total cost is Brutto plus the employer-only charges: social contributions
        ' and funds.
        Dim KosztyRazem As Double = CDbl(Brutto + NarzutRazem)
        lblKosztyRazem.Text = Format(CDbl(KosztyRazem), "0.00")
    End Function

    Private Sub BtnZakończ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZakończ.Click
        End
    End Sub

    Private Sub chbEmerytalneRentowe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbEmerytalneRentowe.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then

            If chbEmerytalneRentowe.Checked Then
                chbEmerytalneRentowe.Text = "TAK"
                ' chbOgraniczenie is enabled only while pension and disability contributions are
                ' counted, because the cap applies only to them.
                chbOgraniczenie.Enabled = True
            Else
                chbEmerytalneRentowe.Text = "NIE"
                chbOgraniczenie.Enabled = False
            End If

            BruttoToNetto()

        Else
            If chbEmerytalneRentowe.Checked Then
                chbEmerytalneRentowe.Text = "TAK"
                chbOgraniczenie.Enabled = True
            Else
                chbEmerytalneRentowe.Text = "NIE"
                chbOgraniczenie.Enabled = False
            End If
            Zerowanie()
        End If

    End Sub

    Private Sub chbFunduszPracy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbFunduszPracy.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then

            If chbFunduszPracy.Checked Then
                chbFunduszPracy.Text = "TAK"
            Else
                chbFunduszPracy.Text = "NIE"
            End If

            BruttoToNetto()

        Else
            If chbFunduszPracy.Checked Then
                chbFunduszPracy.Text = "TAK"
            Else
                chbFunduszPracy.Text = "NIE"
            End If
            Zerowanie()
        End If

    End Sub

    Private Sub chbFundGwarŚwiadPrac_Click(sender As System.Object, e As System.EventArgs) Handles chbFundGwarŚwiadPrac.Click

        Dim zmienna As String = lblWynagrodzenieZasadnicze.Text
        Dim test1 As Double = CDbl(test)
        Double.TryParse(zmienna, test1)
        test = CStr(test1)

        If IsNumeric(test) Then

            If chbFundGwarŚwiadPrac.Checked Then
                chbFundGwarŚwiadPrac.Text = "TAK"

            Else
                chbFundGwarŚwiadPrac.Text = "NIE"

            End If

            BruttoToNetto()

        Else
            If chbFundGwarŚwiadPrac.Checked Then
                chbFundGwarŚwiadPrac.Text = "TAK"
            Else
                chbFundGwarŚwiadPrac.Text = "NIE"
            End If
            Zerowanie()
        End If

    End Sub

    Private Sub nmrStopa_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nmrStopa.ValueChanged

        ' Stopa is a Decimal. Sending the value through CStr and back lets the label show it with
        ' two decimals, for example 1.67%.
        Decimal.TryParse(CStr(nmrStopa.Value), Stopa)
        lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & Stopa.ToString("0.00") & ("%")

        BruttoToNetto()


    End Sub

    Private Sub chbOgraniczenie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOgraniczenie.CheckedChanged

        ' An empty lblLimit fails to parse and leaves 0, which sends frmPierwszyMiesiąc to the
        ' percentage mode.
        Dim limitmiedzy As Double
        Double.TryParse(lblLimit.Text, limitmiedzy)
        If chbOgraniczenie.Checked Then
            If limitmiedzy > 0 Then
                frmPierwszyMiesiąc.rdbKwotowo.Checked = True
                frmPierwszyMiesiąc.txtKwotaZUS.Text = CStr(limitmiedzy)
            Else
                frmPierwszyMiesiąc.rdbProcentowo.Checked = True
                ' "0,00" is written with a comma decimal separator, as plain text for
                ' frmPierwszyMiesiąc.
                frmPierwszyMiesiąc.txtKwotaZUS.Text = "0,00"
            End If
        Else
            frmPierwszyMiesiąc.rdbProcentowo.Checked = True
            frmPierwszyMiesiąc.txtKwotaZUS.Text = "0,00"
        End If
    End Sub

    Private Sub chbOgraniczenie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOgraniczenie.Click

        ' Brutto = 0 means no salary has been entered. Unchecking here raises CheckedChanged,
        ' which resets frmPierwszyMiesiąc to the percentage mode.
        If Me.Brutto = 0 Then
            MsgBox("Dane wynagrodzeń za bieżący miesiąc nie zostały jeszcze wprowadzone!")
            chbOgraniczenie.Checked = False
        Else
            ' For a CheckBox, Checked already holds the new state when Click fires. Unchecking
            ' removes the tab and recalculates without a cap, because Limit is 0.
            If chbOgraniczenie.Checked = False Then
                HideTabPage(tabOgraniczenie)
                Limit = 0
                BruttoToNetto()

            Else
                UnHideTabPage()
            End If
        End If

    End Sub

    Private Sub HideTabPage(ByVal tabPage As TabPage)
        tabTab.TabPages.Remove(tabOgraniczenie)

    End Sub

    Private Sub UnHideTabPage()
        ' Add puts the page at the end. SelectTab(2) shows it only when exactly two pages come
        ' before it.
        tabTab.TabPages.Add(tabOgraniczenie)

        Me.tabTab.SelectTab(2)
        Ogranicznie()

    End Sub

    Public Function Ogranicznie()

        Select Case frmZwolnienia.intRok

            Case 2012
                OgraniczenieRok = 105780

            Case 2013
                OgraniczenieRok = 111390

            Case 2014
                OgraniczenieRok = 112380

            Case 2015
                OgraniczenieRok = 118770

            Case 2016
                OgraniczenieRok = 121650

            Case 2017
                OgraniczenieRok = 127890

            Case 2018
                OgraniczenieRok = 133290

            Case 2019
                OgraniczenieRok = 142950

        End Select

        ' Ogranicznie repeats the year-to-cap table from Zerowanie, so both must be changed
        ' together.
        lblLimitRoczny.Text = Format(CDbl(OgraniczenieRok), "0.00")

        If rdbPracaJedna.Checked Then
            grpMiesiące.Visible = True
            grpOświadczenie.Visible = False
            'Start
            Dim styczen, luty, marzec, kwiecien, maj, czerwiec, lipiec, sierpien, wrzesien, pazdziernik, listopad As Double
            Double.TryParse(txtStyczeń.Text, styczen)
            Double.TryParse(txtLuty.Text, luty)
            Double.TryParse(txtMarzec.Text, marzec)
            Double.TryParse(txtKwiecień.Text, kwiecien)
            Double.TryParse(txtMaj.Text, maj)
            Double.TryParse(txtCzerwiec.Text, czerwiec)
            Double.TryParse(txtLipiec.Text, lipiec)
            Double.TryParse(txtSierpień.Text, sierpien)
            Double.TryParse(txtWrzesień.Text, wrzesien)
            Double.TryParse(txtPaździernik.Text, pazdziernik)
            Double.TryParse(txtListopad.Text, listopad)


            ' Only January to November are summed; the current month comes in as Brutto. An empty
            ' or non-numeric box counts as 0.
            SumaRoku = styczen + luty + marzec + kwiecien + maj + czerwiec + lipiec + sierpien + wrzesien + pazdziernik + listopad

            lblSumaRoku.Text = Format(CDbl(SumaRoku), "0.00")


            Dim Roznica As Double
            ' For example, with a cap of 142950, SumaRoku 140000 and Brutto 5000, Roznica is 2050:
            ' the part of this month above the cap.
            Roznica = SumaRoku + Brutto - OgraniczenieRok

            If Roznica <= 0 Then
                Roznica = 0
                lblOgraniczenieMiesięczneTekst.Text = ("Kwota limitu nie została jeszcze przekroczona!")
                lblLimit.Text = ""

            Else
                lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"

            End If

            lblPrzekroczenieRóżnica.Text = Format(CDbl(Roznica), "0.00")

            ' Limit = -1 marks a cap already reached before this month. Otherwise Limit is the room
            ' left, 2950 in the example. It is kept only when Brutto exceeds it and set to 0,
            ' meaning no cap, when Brutto does not.
            If SumaRoku >= OgraniczenieRok Then
                Limit = -1
                lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                lblLimit.Text = ""
            Else
                Limit = OgraniczenieRok - SumaRoku

                If Brutto > Limit Then
                Else
                    Limit = 0

                End If

            End If
            If Limit <= 0 Then
                lblLimit.Text = ""
            Else
                lblLimit.Text = Format(CDbl(Limit), "0.00")
            End If

            'End
            BruttoToNetto()
        End If

        If rdbPracaWielu.Checked Then
            grpMiesiące.Visible = False
            grpOświadczenie.Visible = True


            Dim SumaWszystkichPracodawców, PrzychódDrugiegoPracodawcy As Double
            Double.TryParse(Me.txtSumaWszystkichPracodawców.Text, SumaWszystkichPracodawców)
            Double.TryParse(Me.txtPrzychódDrugiegoPracodawcy.Text, PrzychódDrugiegoPracodawcy)

            ' This is how far the yearly income from all employers, including this month, goes
            ' past the cap. Zero or less means no cap this month.
            Dim IloczynSumy As Double = CDbl(SumaWszystkichPracodawców + PrzychódDrugiegoPracodawcy + Brutto - OgraniczenieRok)

            If IloczynSumy <= 0 Then
                lblOgraniczenieMiesięczneTekst.Text = ("Kwota limitu nie została jeszcze przekroczona!")
                lblPrzekroczenieRóżnica.Text = Format(0, "0.00")
                Limit = 0
                lblLimit.Text = ""


            Else
                lblPrzekroczenieRóżnica.Text = Format(CDbl(IloczynSumy), "0.00")

                ' The excess is split between this employer and the second in proportion to their
                ' incomes, and this employer's share comes off Brutto. For example, with a cap of
                ' 142950, S 135000, P 4000 and Brutto 6000: the excess is 2050, the share is 2050
                ' × 6000 / 10000 = 1230, and Limit is 4770.
                Limit = CDbl(Format(CDbl(Brutto - (SumaWszystkichPracodawców + Brutto + PrzychódDrugiegoPracodawcy - OgraniczenieRok) * Brutto / (Brutto + PrzychódDrugiegoPracodawcy)), "0.00"))
                If Limit < 0 Then

                    If SumaWszystkichPracodawców > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                        lblLimit.Text = ""

                    End If
                Else

                    ' When the earlier combined income was already above the cap, the message
                    ' changes, but lblLimit keeps its last value.
                    If SumaWszystkichPracodawców > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"

                    Else

                        lblOgraniczenieMiesięczneTekst.Text = ("Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:")
                        lblLimit.Text = Format(CDbl(Limit), "0.00")

                    End If
                End If
            End If


            ' Each branch ends with BruttoToNetto, so the totals use the new Limit. When neither
            ' work radio button is checked, only lblLimitRoczny is updated.
            BruttoToNetto()

        End If

    End Function

    ''' <summary>
    ''' Every month box reruns Ogranicznie on each keystroke, so SumaRoku and lblLimit follow the
    ''' input as it is typed.
    ''' </summary>
    Private Sub txtStyczeń_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStyczeń.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtLuty_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtLuty.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtMarzec_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtMarzec.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtKwiecień_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtKwiecień.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtMaj_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtMaj.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtCzerwiec_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCzerwiec.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtLipiec_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtLipiec.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtSierpień_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSierpień.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtWrzesień_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtWrzesień.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtPaździernik_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPaździernik.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtListopad_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtListopad.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtGrudzień_TextChanged(sender As System.Object, e As System.EventArgs)

        Ogranicznie()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the button being cleared and the button being set, so switching
    ''' between the two modes runs Ogranicznie twice.
    ''' </summary>
    Private Sub rdbPracaJedna_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbPracaJedna.CheckedChanged

        Ogranicznie()

    End Sub

    Private Sub frmKalkulatorWynagrodzeń_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The cap tab starts hidden, and UnHideTabPage adds it back when chbOgraniczenie is
        ' checked.
        tabTab.TabPages.Remove(tabOgraniczenie)
        btnZwolnienia.Select()
        Me.cmbEtatDrugie.SelectedIndex = 0
        Me.cmbEtatPierwsze.SelectedIndex = 0
        ' The caption names the year before the current system date.
        chbMiesiącZatrudnienia.Text = "Pracownik zatrudniony przed 1 stycznia " & CStr(Year(Today) - 1)
        ' Both combos are set to index 0 first, so these parses read the first item of each list.
        Integer.TryParse(Me.cmbEtatPierwsze.Text, intEtatUp)
        Integer.TryParse(Me.cmbEtatDrugie.Text, intEtatDown)
        ' The hire date is followed from here on, not while InitializeComponent sets it.
        AddHandler dtpDzieńZatrudnienia.ValueChanged, AddressOf dtpDzieńZatrudnienia_ValueChanged

    End Sub


    Private Sub rdbPracaWielu_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbPracaWielu.CheckedChanged

        Ogranicznie()

    End Sub

    ''' <summary>
    ''' The other-employer figures are read only in the rdbPracaWielu branch of Ogranicznie, and
    ''' changing them recomputes that branch.
    ''' </summary>
    Private Sub txtSumaWszystkichPracodawców_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSumaWszystkichPracodawców.TextChanged

        Ogranicznie()

    End Sub

    Private Sub txtPrzychódDrugiegoPracodawcy_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPrzychódDrugiegoPracodawcy.TextChanged
        Ogranicznie()

    End Sub

End Class
