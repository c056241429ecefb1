' Fills this form from the five numbered rows on frmZwolnienia and then calls Wylicz, so the
' calculation works on a fresh copy of those inputs. For each row, WprowadźDane turns radio
' buttons into checkboxes, copies the date range and percent text, and derives two more dates from
' the row's start date. frmZwolnienia is read through its default instance and is never written
' to. It should therefore be filled before WprowadźDane is called.
Partial Public Class frmZmniejszZasiłek
    Inherits System.Windows.Forms.Form

#Region "Waintegrowanie danych"
    Public Function WprowadźDane() As Object
        ' Row i's chbZwolnienie is set whenever any of its three radio buttons on frmZwolnienia is
        ' checked, and cleared otherwise. As a result, every row with chbZasiłek or chbOpiekuńczy
        ' set below also has chbZwolnienie set.
        If frmZwolnienia.rdbWynagrodzenie1.Checked Or frmZwolnienia.rdbZasiłek1.Checked Or frmZwolnienia.rdbOpiekuńczy1.Checked Then chbZwolnienie1.Checked = True Else chbZwolnienie1.Checked = False
        If frmZwolnienia.rdbWynagrodzenie2.Checked Or frmZwolnienia.rdbZasiłek2.Checked Or frmZwolnienia.rdbOpiekuńczy2.Checked Then chbZwolnienie2.Checked = True Else chbZwolnienie2.Checked = False
        If frmZwolnienia.rdbWynagrodzenie3.Checked Or frmZwolnienia.rdbZasiłek3.Checked Or frmZwolnienia.rdbOpiekuńczy3.Checked Then chbZwolnienie3.Checked = True Else chbZwolnienie3.Checked = False
        If frmZwolnienia.rdbWynagrodzenie4.Checked Or frmZwolnienia.rdbZasiłek4.Checked Or frmZwolnienia.rdbOpiekuńczy4.Checked Then chbZwolnienie4.Checked = True Else chbZwolnienie4.Checked = False
        If frmZwolnienia.rdbWynagrodzenie5.Checked Or frmZwolnienia.rdbZasiłek5.Checked Or frmZwolnienia.rdbOpiekuńczy5.Checked Then chbZwolnienie5.Checked = True Else chbZwolnienie5.Checked = False

        ' Each checkbox mirrors exactly one radio button, so an unchecked radio clears a checkbox
        ' left over from an earlier call.
        If frmZwolnienia.rdbZasiłek1.Checked Then chbZasiłek1.Checked = True Else chbZasiłek1.Checked = False
        If frmZwolnienia.rdbZasiłek2.Checked Then chbZasiłek2.Checked = True Else chbZasiłek2.Checked = False
        If frmZwolnienia.rdbZasiłek3.Checked Then chbZasiłek3.Checked = True Else chbZasiłek3.Checked = False
        If frmZwolnienia.rdbZasiłek4.Checked Then chbZasiłek4.Checked = True Else chbZasiłek4.Checked = False
        If frmZwolnienia.rdbZasiłek5.Checked Then chbZasiłek5.Checked = True Else chbZasiłek5.Checked = False

        If frmZwolnienia.rdbOpiekuńczy1.Checked Then chbOpiekuńczy1.Checked = True Else chbOpiekuńczy1.Checked = False
        If frmZwolnienia.rdbOpiekuńczy2.Checked Then chbOpiekuńczy2.Checked = True Else chbOpiekuńczy2.Checked = False
        If frmZwolnienia.rdbOpiekuńczy3.Checked Then chbOpiekuńczy3.Checked = True Else chbOpiekuńczy3.Checked = False
        If frmZwolnienia.rdbOpiekuńczy4.Checked Then chbOpiekuńczy4.Checked = True Else chbOpiekuńczy4.Checked = False
        If frmZwolnienia.rdbOpiekuńczy5.Checked Then chbOpiekuńczy5.Checked = True Else chbOpiekuńczy5.Checked = False

        ' Both bounds are copied as they are, with no check that Od comes before Do. A value
        ' outside a target picker's MinDate or MaxDate makes the assignment throw.
        dtpOd1.Value = frmZwolnienia.dtpOd1.Value
        dtpDo1.Value = frmZwolnienia.dtpDo1.Value
        dtpOd2.Value = frmZwolnienia.dtpOd2.Value
        dtpDo2.Value = frmZwolnienia.dtpDo2.Value
        dtpOd3.Value = frmZwolnienia.dtpOd3.Value
        dtpDo3.Value = frmZwolnienia.dtpDo3.Value
        dtpOd4.Value = frmZwolnienia.dtpOd4.Value
        dtpDo4.Value = frmZwolnienia.dtpDo4.Value
        dtpOd5.Value = frmZwolnienia.dtpOd5.Value
        dtpDo5.Value = frmZwolnienia.dtpDo5.Value

        ' Either branch leaves the label equal to the combo text, and an empty combo gives an
        ' empty label.
        If frmZwolnienia.cmbProcent1.Text = "" Then lblProcent1.Text = "" Else lblProcent1.Text = frmZwolnienia.cmbProcent1.Text
        If frmZwolnienia.cmbProcent2.Text = "" Then lblProcent2.Text = "" Else lblProcent2.Text = frmZwolnienia.cmbProcent2.Text
        If frmZwolnienia.cmbProcent3.Text = "" Then lblProcent3.Text = "" Else lblProcent3.Text = frmZwolnienia.cmbProcent3.Text
        If frmZwolnienia.cmbProcent4.Text = "" Then lblProcent4.Text = "" Else lblProcent4.Text = frmZwolnienia.cmbProcent4.Text
        If frmZwolnienia.cmbProcent5.Text = "" Then lblProcent5.Text = "" Else lblProcent5.Text = frmZwolnienia.cmbProcent5.Text

        ' The Wystawienie date comes from the row's Od date on frmZwolnienia, not from a separate
        ' field.
        dtpWystawienie1.Value = frmZwolnienia.dtpOd1.Value
        dtpWystawienie2.Value = frmZwolnienia.dtpOd2.Value
        dtpWystawienie3.Value = frmZwolnienia.dtpOd3.Value
        dtpWystawienie4.Value = frmZwolnienia.dtpOd4.Value
        dtpWystawienie5.Value = frmZwolnienia.dtpOd5.Value

        ' Dostarczenie is read from the Wystawienie picker just set, so the lines above must run
        ' first. For example, an Od on the 3rd gives the 10th, rolling into the next month when
        ' needed.
        dtpDostarczenie1.Value = dtpWystawienie1.Value.AddDays(7)
        dtpDostarczenie2.Value = dtpWystawienie2.Value.AddDays(7)
        dtpDostarczenie3.Value = dtpWystawienie3.Value.AddDays(7)
        dtpDostarczenie4.Value = dtpWystawienie4.Value.AddDays(7)
        dtpDostarczenie5.Value = dtpWystawienie5.Value.AddDays(7)

        ' Wylicz is called only after every copied and derived value is in place.
        Wylicz()

    End Function
#End Region

End Class
