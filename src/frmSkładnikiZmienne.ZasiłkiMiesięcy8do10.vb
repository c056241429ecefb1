' Computes a benefit base for months 8 to 10 from the variable benefit box, the actual-benefit box
' and day counts, percent and fixed benefit read from frmSkładnikiMiesięczne, and shows it in that
' month's label. Each routine validates the benefit entry, calls SumaZmienneZasiłek, derives an
' insurance deduction as a percent of the benefit, scales the net benefit to planned days for a
' partial month, then adds the actual benefit net of the same percent. Results are stored in
' per-month class fields (insurance, base, day counts), so code elsewhere in the class can read
' them after a run. When a leave checkbox is ticked, the fixed benefit is folded into the variable
' one and the monthly form's fixed base label is set to 0,00. Month 9 has the same steps both in a
' TextChanged handler and in a callable function.
Partial Public Class frmSkładnikiZmienne
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Compared against the month-8 insurance amount in the colour check at the end of
	''' ZasiłekMiesiąc8, which only reads it.
	''' </summary>
	Public dblZmienneWynagrodzenieMiesiąc8 As Double
#Region "Miesiąc 8"
	''' <summary>
	''' Recomputes the month-8 base, label and box colours from scratch, rereading every input on
	''' both forms, so it can be called again after any of them changes; results are left in fields
	''' and controls and no value is returned.
	''' </summary>
	Function ZasiłekMiesiąc8()
		Const dblCONSTMinimalnaKwota As Double = 0.0
		Dim dblProcent, dblStałeZasiłki As Double
		Dim dblFaktycznyZasiłek As Double
		Dim myKolor As System.Drawing.Color
		' An empty entry is allowed and later parses to 0; non-numeric text is reported and
		' replaced by 0,00, and that assignment raises the box's TextChanged event.
		If txtZmienneZasiłekMiesiąc8.Text = "" Then
		Else
			If Not IsNumeric(txtZmienneZasiłekMiesiąc8.Text) Then
				MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
				txtZmienneZasiłekMiesiąc8.Text = "0,00"
			End If
		End If
		' Only the wage box text is defaulted; the wage value is not parsed here, so
		' dblZmienneWynagrodzenieMiesiąc8 keeps whatever it already held.
		If txtZmienneWynagrodzenieMiesiąc8.Text = "" Then
			txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
		End If
		' Called after the text corrections above and before this month's fields are recomputed.
		SumaZmienneZasiłek()
		' A failed parse, empty text included, sets the field to 0.
		Double.TryParse(txtZmienneZasiłekMiesiąc8.Text, dblZmienneZasiłekMiesiąc8)
		If dblZmienneZasiłekMiesiąc8 > dblCONSTMinimalnaKwota Then
			' The percent is read only when the variable amount is positive. Otherwise it stays 0,
			' so no insurance is taken; the actual benefit below reads it again.
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value, dblProcent)
		End If
		' Insurance is that percent of the benefit: 1000 at 10 gives 1000 / 100 * 10 = 100.
		dblZmienneUbezpieczenieMiesiąc8 = dblZmienneZasiłekMiesiąc8 / 100
		dblZmienneUbezpieczenieMiesiąc8 *= dblProcent
		' The actual benefit counts in the test below even when the variable benefit is 0, so a
		' month with only an actual benefit still gets a base.
		Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc8.Text, dblZmienneFaktycznyZasiłekMiesiąc8)
		' When all three values are zero or less, the Else below shows a base of 0,00.
		If dblZmienneZasiłekMiesiąc8 > dblCONSTMinimalnaKwota Or dblZmienneFaktycznyZasiłekMiesiąc8 > dblCONSTMinimalnaKwota Or dblZmienneUbezpieczenieMiesiąc8 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc8.Text, dblStałeZasiłki)
			' With the leave box ticked and both fixed and variable benefits positive, the fixed
			' benefit is added to the variable one and the insurance is redone on the sum, e.g.
			' 1000 + 500 at 10 gives 150; the monthly form's fixed base label is set to 0,00 while
			' the sum is carried here.
			If frmSkładnikiMiesięczne.chbUrlop8.Checked = True And dblStałeZasiłki > 0 And dblZmienneZasiłekMiesiąc8 > dblCONSTMinimalnaKwota Then
				dblZmienneZasiłekMiesiąc8 += dblStałeZasiłki
				frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc8.Text = "0,00"
				dblZmienneUbezpieczenieMiesiąc8 = dblZmienneZasiłekMiesiąc8 / 100
				dblZmienneUbezpieczenieMiesiąc8 *= dblProcent
			End If
			' Empty worked-days text gives 0, which selects the unscaled formula below.
			If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text = "" Then
				intDniPrzepracowaneMiesiąc8 = 0
			Else
				Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text, intDniPrzepracowaneMiesiąc8)
			End If
			' Failed parses leave these day counts at 0.
			Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text, intDniPracyMiesiąc8)
			Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona8.Text, intNieusprawiedliwione8)
			' The base starts at 0 when the benefit is below its deduction, which happens for a
			' negative benefit or a percent above 100.
			If dblZmienneZasiłekMiesiąc8 >= dblZmienneUbezpieczenieMiesiąc8 Then
				' A partial month (some days worked, fewer than planned) scales the net benefit
				' per worked day up to planned days minus unexcused days; the > 0 test also keeps
				' the division off zero. Example: net 900, worked 10, planned 20, unexcused 2
				' gives 900 / 10 * 18 = 1620.
				If intDniPrzepracowaneMiesiąc8 > 0 And intDniPrzepracowaneMiesiąc8 < intDniPracyMiesiąc8 Then
					dblZmiennePodstawaZasiłekMiesiąc8 = ((dblZmienneZasiłekMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8) / intDniPrzepracowaneMiesiąc8) * (intDniPracyMiesiąc8 - intNieusprawiedliwione8)
				Else
					' A full month, or no worked days entered, uses the net benefit as it is: 1000
					' - 100 = 900.
					dblZmiennePodstawaZasiłekMiesiąc8 = (dblZmienneZasiłekMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8)
				End If
			Else
				dblZmiennePodstawaZasiłekMiesiąc8 = dblCONSTMinimalnaKwota
			End If
			Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc8.Text, dblZmienneFaktycznyZasiłekMiesiąc8)
			' This read happens whatever the variable benefit is, so the deduction on the actual
			' benefit applies even when the variable benefit is 0.
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value, dblProcent)
			' Format rounds to two places and the string is converted back to Double, so the
			' deduction is kept in whole cents: 500 at 10 gives 50.
			dblFaktycznyZasiłek = Format(dblZmienneFaktycznyZasiłekMiesiąc8 / 100 * dblProcent, "0.00")
			' The actual benefit net of its deduction, also rounded to cents: 500 - 50 = 450.
			dblZmienneFaktycznyZasiłekMiesiąc8 = Format(dblZmienneFaktycznyZasiłekMiesiąc8 - dblFaktycznyZasiłek, "0.00")
			' Added to the day-scaled base: 1620 + 450 = 2070, shown with the culture's decimal
			' separator.
			dblZmiennePodstawaZasiłekMiesiąc8 += dblZmienneFaktycznyZasiłekMiesiąc8
			lblZmienneZasiłekMiesiąc8.Text = Format(dblZmiennePodstawaZasiłekMiesiąc8, "0.00")
		Else
			' The base field is not changed on this path, so the colour test below sees its value
			' from the previous run.
			lblZmienneZasiłekMiesiąc8.Text = "0,00"
		End If
		' A negative base, from unexcused days above planned days or a negative actual benefit, is
		' shown in red.
		If dblZmiennePodstawaZasiłekMiesiąc8 < dblCONSTMinimalnaKwota Then
			lblZmienneZasiłekMiesiąc8.ForeColor = Color.Red
		Else
			lblZmienneZasiłekMiesiąc8.ForeColor = Color.Black
		End If
		' Crimson only when both the wage and the benefit, after any fixed-benefit merge, are
		' below the insurance amount; disabled boxes keep their current colour in that case.
		If dblZmienneWynagrodzenieMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 And dblZmienneZasiłekMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 Then
			If txtZmienneWynagrodzenieMiesiąc8.Enabled Then
				txtZmienneWynagrodzenieMiesiąc8.BackColor = myKolor.Crimson
			End If
			If txtZmienneZasiłekMiesiąc8.Enabled Then
				txtZmienneZasiłekMiesiąc8.BackColor = myKolor.Crimson
			End If
		Else
			' Otherwise enabled boxes go white and disabled ones Color.Empty, which clears any
			' crimson left by an earlier run.
			If txtZmienneWynagrodzenieMiesiąc8.Enabled Then
				txtZmienneWynagrodzenieMiesiąc8.BackColor = myKolor.White
			Else
				txtZmienneWynagrodzenieMiesiąc8.BackColor = myKolor.Empty
			End If
			If txtZmienneZasiłekMiesiąc8.Enabled Then
				txtZmienneZasiłekMiesiąc8.BackColor = myKolor.White
			Else
				txtZmienneZasiłekMiesiąc8.BackColor = myKolor.Empty
			End If
		End If
	End Function
#End Region


#Region "Miesiąc 9"
	''' <summary>
	''' Month-9 version of ZasiłekMiesiąc8, run when either the benefit box or the actual-benefit
	''' box changes; replacing bad input with 0,00 raises TextChanged again, so the handler
	''' re-enters with the new text before the outer run continues.
	''' </summary>
	Private Sub txtZmienneZasiłekMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneZasiłekMiesiąc9.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc9.TextChanged
		Const dblCONSTMinimalnaKwota As Double = 0.0
		Dim dblProcent, dblStałeZasiłki As Double
		Dim dblFaktycznyZasiłek As Double
		Dim myKolor As System.Drawing.Color
		If txtZmienneZasiłekMiesiąc9.Text = "" Then
		Else
			If Not IsNumeric(txtZmienneZasiłekMiesiąc9.Text) Then
				MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
				txtZmienneZasiłekMiesiąc9.Text = "0,00"
			End If
		End If
		If txtZmienneWynagrodzenieMiesiąc9.Text = "" Then
			txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
		End If
		' Called before the month-9 fields below are recomputed, as in month 8.
		SumaZmienneZasiłek()
		Double.TryParse(txtZmienneZasiłekMiesiąc9.Text, dblZmienneZasiłekMiesiąc9)
		If dblZmienneZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcent)
		End If
		dblZmienneUbezpieczenieMiesiąc9 = dblZmienneZasiłekMiesiąc9 / 100
		dblZmienneUbezpieczenieMiesiąc9 *= dblProcent
		Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc9.Text, dblZmienneFaktycznyZasiłekMiesiąc9)
		If dblZmienneZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Or dblZmienneFaktycznyZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Or dblZmienneUbezpieczenieMiesiąc9 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc9.Text, dblStałeZasiłki)
			' Same merge as month 8: the fixed benefit joins the variable one only when the leave
			' box is ticked and both amounts are positive.
			If frmSkładnikiMiesięczne.chbUrlop9.Checked = True And dblStałeZasiłki > 0 And dblZmienneZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Then
				dblZmienneZasiłekMiesiąc9 += dblStałeZasiłki
				frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc9.Text = "0,00"
				dblZmienneUbezpieczenieMiesiąc9 = dblZmienneZasiłekMiesiąc9 / 100
				dblZmienneUbezpieczenieMiesiąc9 *= dblProcent
			End If
			If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text = "" Then
				intDniPrzepracowaneMiesiąc9 = 0
			Else
				Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text, intDniPrzepracowaneMiesiąc9)
			End If
			Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text, intDniPracyMiesiąc9)
			Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona9.Text, intNieusprawiedliwione9)
			If dblZmienneZasiłekMiesiąc9 >= dblZmienneUbezpieczenieMiesiąc9 Then
				If intDniPrzepracowaneMiesiąc9 > 0 And intDniPrzepracowaneMiesiąc9 < intDniPracyMiesiąc9 Then
					' Partial-month scaling as in month 8; the worked-days > 0 test guards the
					' division.
					dblZmiennePodstawaZasiłekMiesiąc9 = ((dblZmienneZasiłekMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9) / intDniPrzepracowaneMiesiąc9) * (intDniPracyMiesiąc9 - intNieusprawiedliwione9)
				Else
					dblZmiennePodstawaZasiłekMiesiąc9 = (dblZmienneZasiłekMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9)
				End If
			Else
				dblZmiennePodstawaZasiłekMiesiąc9 = dblCONSTMinimalnaKwota
			End If
			Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc9.Text, dblZmienneFaktycznyZasiłekMiesiąc9)
			' Unlike the first percent read, this one does not depend on the variable benefit
			' being positive.
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcent)
			dblFaktycznyZasiłek = Format(dblZmienneFaktycznyZasiłekMiesiąc9 / 100 * dblProcent, "0.00")
			dblZmienneFaktycznyZasiłekMiesiąc9 = Format(dblZmienneFaktycznyZasiłekMiesiąc9 - dblFaktycznyZasiłek, "0.00")
			dblZmiennePodstawaZasiłekMiesiąc9 += dblZmienneFaktycznyZasiłekMiesiąc9
			lblZmienneZasiłekMiesiąc9.Text = Format(dblZmiennePodstawaZasiłekMiesiąc9, "0.00")
		Else
			lblZmienneZasiłekMiesiąc9.Text = "0,00"
		End If
		If dblZmiennePodstawaZasiłekMiesiąc9 < dblCONSTMinimalnaKwota Then
			lblZmienneZasiłekMiesiąc9.ForeColor = Color.Red
		Else
			lblZmienneZasiłekMiesiąc9.ForeColor = Color.Black
		End If
		' Same crimson rule as month 8, using the month-9 wage and insurance fields.
		If dblZmienneWynagrodzenieMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 And dblZmienneZasiłekMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 Then
			If txtZmienneWynagrodzenieMiesiąc9.Enabled Then
				txtZmienneWynagrodzenieMiesiąc9.BackColor = myKolor.Crimson
			End If
			If txtZmienneZasiłekMiesiąc9.Enabled Then
				txtZmienneZasiłekMiesiąc9.BackColor = myKolor.Crimson
			End If
		Else
			If txtZmienneWynagrodzenieMiesiąc9.Enabled Then
				txtZmienneWynagrodzenieMiesiąc9.BackColor = myKolor.White
			Else
				txtZmienneWynagrodzenieMiesiąc9.BackColor = myKolor.Empty
			End If
			If txtZmienneZasiłekMiesiąc9.Enabled Then
				txtZmienneZasiłekMiesiąc9.BackColor = myKolor.White
			Else
				txtZmienneZasiłekMiesiąc9.BackColor = myKolor.Empty
			End If
		End If
	End Sub
	''' <summary>
	''' Repeats the handler above step for step so month 9 can be recomputed without a text change;
	''' both write the same fields and label, so a change to one must be made in the other or the
	''' result will depend on which ran last.
	''' </summary>
	Function ZasiłekMiesiąc9()
		Const dblCONSTMinimalnaKwota As Double = 0.0
		Dim dblProcent, dblStałeZasiłki As Double
		Dim dblFaktycznyZasiłek As Double
		Dim myKolor As System.Drawing.Color
		If txtZmienneZasiłekMiesiąc9.Text = "" Then
		Else
			If Not IsNumeric(txtZmienneZasiłekMiesiąc9.Text) Then
				MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
				txtZmienneZasiłekMiesiąc9.Text = "0,00"
			End If
		End If
		If txtZmienneWynagrodzenieMiesiąc9.Text = "" Then
			txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
		End If
		SumaZmienneZasiłek()
		Double.TryParse(txtZmienneZasiłekMiesiąc9.Text, dblZmienneZasiłekMiesiąc9)
		If dblZmienneZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcent)
		End If
		dblZmienneUbezpieczenieMiesiąc9 = dblZmienneZasiłekMiesiąc9 / 100
		dblZmienneUbezpieczenieMiesiąc9 *= dblProcent
		Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc9.Text, dblZmienneFaktycznyZasiłekMiesiąc9)
		' Any positive benefit, actual benefit or insurance enters the full calculation; otherwise
		' the label shows 0,00 and the base field keeps its old value.
		If dblZmienneZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Or dblZmienneFaktycznyZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Or dblZmienneUbezpieczenieMiesiąc9 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc9.Text, dblStałeZasiłki)
			If frmSkładnikiMiesięczne.chbUrlop9.Checked = True And dblStałeZasiłki > 0 And dblZmienneZasiłekMiesiąc9 > dblCONSTMinimalnaKwota Then
				dblZmienneZasiłekMiesiąc9 += dblStałeZasiłki
				frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc9.Text = "0,00"
				dblZmienneUbezpieczenieMiesiąc9 = dblZmienneZasiłekMiesiąc9 / 100
				dblZmienneUbezpieczenieMiesiąc9 *= dblProcent
			End If
			If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text = "" Then
				intDniPrzepracowaneMiesiąc9 = 0
			Else
				Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text, intDniPrzepracowaneMiesiąc9)
			End If
			Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text, intDniPracyMiesiąc9)
			Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona9.Text, intNieusprawiedliwione9)
			If dblZmienneZasiłekMiesiąc9 >= dblZmienneUbezpieczenieMiesiąc9 Then
				If intDniPrzepracowaneMiesiąc9 > 0 And intDniPrzepracowaneMiesiąc9 < intDniPracyMiesiąc9 Then
					dblZmiennePodstawaZasiłekMiesiąc9 = ((dblZmienneZasiłekMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9) / intDniPrzepracowaneMiesiąc9) * (intDniPracyMiesiąc9 - intNieusprawiedliwione9)
				Else
					dblZmiennePodstawaZasiłekMiesiąc9 = (dblZmienneZasiłekMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9)
				End If
			Else
				dblZmiennePodstawaZasiłekMiesiąc9 = dblCONSTMinimalnaKwota
			End If
			Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc9.Text, dblZmienneFaktycznyZasiłekMiesiąc9)
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcent)
			' Deduction rounded to cents before it is subtracted, as in month 8.
			dblFaktycznyZasiłek = Format(dblZmienneFaktycznyZasiłekMiesiąc9 / 100 * dblProcent, "0.00")
			dblZmienneFaktycznyZasiłekMiesiąc9 = Format(dblZmienneFaktycznyZasiłekMiesiąc9 - dblFaktycznyZasiłek, "0.00")
			dblZmiennePodstawaZasiłekMiesiąc9 += dblZmienneFaktycznyZasiłekMiesiąc9
			lblZmienneZasiłekMiesiąc9.Text = Format(dblZmiennePodstawaZasiłekMiesiąc9, "0.00")
		Else
			lblZmienneZasiłekMiesiąc9.Text = "0,00"
		End If
		If dblZmiennePodstawaZasiłekMiesiąc9 < dblCONSTMinimalnaKwota Then
			lblZmienneZasiłekMiesiąc9.ForeColor = Color.Red
		Else
			lblZmienneZasiłekMiesiąc9.ForeColor = Color.Black
		End If
		If dblZmienneWynagrodzenieMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 And dblZmienneZasiłekMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 Then
			If txtZmienneWynagrodzenieMiesiąc9.Enabled Then
				txtZmienneWynagrodzenieMiesiąc9.BackColor = myKolor.Crimson
			End If
			If txtZmienneZasiłekMiesiąc9.Enabled Then
				txtZmienneZasiłekMiesiąc9.BackColor = myKolor.Crimson
			End If
		Else
			If txtZmienneWynagrodzenieMiesiąc9.Enabled Then
				txtZmienneWynagrodzenieMiesiąc9.BackColor = myKolor.White
			Else
				txtZmienneWynagrodzenieMiesiąc9.BackColor = myKolor.Empty
			End If
			If txtZmienneZasiłekMiesiąc9.Enabled Then
				txtZmienneZasiłekMiesiąc9.BackColor = myKolor.White
			Else
				txtZmienneZasiłekMiesiąc9.BackColor = myKolor.Empty
			End If
		End If
	End Function
#End Region


#Region "Miesiąc 10"
	''' <summary>
	''' Month-10 handler with the same steps as the month-9 handler, bound to the month-10 benefit
	''' and actual-benefit boxes and reading the month-10 controls of frmSkładnikiMiesięczne.
	''' </summary>
	Private Sub txtZmienneZasiłekMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneZasiłekMiesiąc10.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc10.TextChanged
		Const dblCONSTMinimalnaKwota As Double = 0.0
		Dim dblProcent, dblStałeZasiłki As Double
		Dim dblFaktycznyZasiłek As Double
		Dim myKolor As System.Drawing.Color
		If txtZmienneZasiłekMiesiąc10.Text = "" Then
		Else
			If Not IsNumeric(txtZmienneZasiłekMiesiąc10.Text) Then
				MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
				txtZmienneZasiłekMiesiąc10.Text = "0,00"
			End If
		End If
		If txtZmienneWynagrodzenieMiesiąc10.Text = "" Then
			txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
		End If
		SumaZmienneZasiłek()
		Double.TryParse(txtZmienneZasiłekMiesiąc10.Text, dblZmienneZasiłekMiesiąc10)
		If dblZmienneZasiłekMiesiąc10 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcent)
		End If
		dblZmienneUbezpieczenieMiesiąc10 = dblZmienneZasiłekMiesiąc10 / 100
		dblZmienneUbezpieczenieMiesiąc10 *= dblProcent
		Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc10.Text, dblZmienneFaktycznyZasiłekMiesiąc10)
		If dblZmienneZasiłekMiesiąc10 > dblCONSTMinimalnaKwota Or dblZmienneFaktycznyZasiłekMiesiąc10 > dblCONSTMinimalnaKwota Or dblZmienneUbezpieczenieMiesiąc10 > dblCONSTMinimalnaKwota Then
			Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc10.Text, dblStałeZasiłki)
			' Fixed benefit merged only with the month-10 leave box ticked and both amounts
			' positive; the monthly form's month-10 fixed base label is then set to 0,00.
			If frmSkładnikiMiesięczne.chbUrlop10.Checked = True And dblStałeZasiłki > 0 And dblZmienneZasiłekMiesiąc10 > dblCONSTMinimalnaKwota Then
				dblZmienneZasiłekMiesiąc10 += dblStałeZasiłki
				frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc10.Text = "0,00"
				dblZmienneUbezpieczenieMiesiąc10 = dblZmienneZasiłekMiesiąc10 / 100
				dblZmienneUbezpieczenieMiesiąc10 *= dblProcent
			End If
			If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text = "" Then
				intDniPrzepracowaneMiesiąc10 = 0
			Else
				Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text, intDniPrzepracowaneMiesiąc10)
			End If
			Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text, intDniPracyMiesiąc10)
			Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona10.Text, intNieusprawiedliwione10)
			If dblZmienneZasiłekMiesiąc10 >= dblZmienneUbezpieczenieMiesiąc10 Then
				If intDniPrzepracowaneMiesiąc10 > 0 And intDniPrzepracowaneMiesiąc10 < intDniPracyMiesiąc10 Then
					' Planned days minus unexcused days can be negative, giving a negative base
					' that the check below shows in red.
					dblZmiennePodstawaZasiłekMiesiąc10 = ((dblZmienneZasiłekMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10) / intDniPrzepracowaneMiesiąc10) * (intDniPracyMiesiąc10 - intNieusprawiedliwione10)
				Else
					dblZmiennePodstawaZasiłekMiesiąc10 = (dblZmienneZasiłekMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10)
				End If
			Else
				dblZmiennePodstawaZasiłekMiesiąc10 = dblCONSTMinimalnaKwota
			End If
			Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc10.Text, dblZmienneFaktycznyZasiłekMiesiąc10)
			Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcent)
			dblFaktycznyZasiłek = Format(dblZmienneFaktycznyZasiłekMiesiąc10 / 100 * dblProcent, "0.00")
			dblZmienneFaktycznyZasiłekMiesiąc10 = Format(dblZmienneFaktycznyZasiłekMiesiąc10 - dblFaktycznyZasiłek, "0.00")
			' Base plus the rounded net actual benefit; this sum is what the label shows.
			dblZmiennePodstawaZasiłekMiesiąc10 += dblZmienneFaktycznyZasiłekMiesiąc10
			lblZmienneZasiłekMiesiąc10.Text = Format(dblZmiennePodstawaZasiłekMiesiąc10, "0.00")
		Else
			lblZmienneZasiłekMiesiąc10.Text = "0,00"
		End If
		If dblZmiennePodstawaZasiłekMiesiąc10 < dblCONSTMinimalnaKwota Then
			lblZmienneZasiłekMiesiąc10.ForeColor = Color.Red
		Else
			lblZmienneZasiłekMiesiąc10.ForeColor = Color.Black
		End If
		' Crimson only when both the wage and the benefit are below the month-10 insurance amount.
		If dblZmienneWynagrodzenieMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 And dblZmienneZasiłekMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 Then
			If txtZmienneWynagrodzenieMiesiąc10.Enabled Then
				txtZmienneWynagrodzenieMiesiąc10.BackColor = myKolor.Crimson
			End If
			If txtZmienneZasiłekMiesiąc10.Enabled Then
				txtZmienneZasiłekMiesiąc10.BackColor = myKolor.Crimson
			End If
		Else
			If txtZmienneWynagrodzenieMiesiąc10.Enabled Then
				txtZmienneWynagrodzenieMiesiąc10.BackColor = myKolor.White
			Else
				txtZmienneWynagrodzenieMiesiąc10.BackColor = myKolor.Empty
			End If
			If txtZmienneZasiłekMiesiąc10.Enabled Then
				txtZmienneZasiłekMiesiąc10.BackColor = myKolor.White
			Else
				txtZmienneZasiłekMiesiąc10.BackColor = myKolor.Empty
			End If
		End If
	End Sub
#End Region
End Class
