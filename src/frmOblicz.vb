''' <summary>
''' Dialog that turns the monthly contribution base and the contributions deducted into a percentage
''' and hands it to frmSkładnikiMiesięczne on save.
''' </summary>
Public Class frmOblicz
    'zmienne potrzebne do obliczeń
    Dim dblSkładki As Double 'dana składki
    Dim dblPrzychód As Double 'dana przychód (podstawa do obliczeń)
    Dim dblProcentSkładki As Double 'wyliczona wartość procentu

    ''' <summary>
    ''' The window closes with a result only when a percentage was shown, it is not above 13,71 and
    ''' both amount fields are filled.
    ''' </summary>
    Private Sub btnZapiszZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZapiszZamknij.Click

        'procedura przy naciśnięciu przycisku "Zapisz i zamknij"

        If lblProcent.Text = "" Then
            'jeżeli jedno z pól pozostaje puste, nie pozwala im zapisać danych i zamknąć okna, wyświetla tylko komunikat i pozwala wypełnić brakujące dane
            MsgBox("Dane niekompletne lub wprowadzone niepoprawnie! Jeżeli chcesz zamknąć okno bez zapisywania danych naciśnij przycisk 'Anuluj'.")
        ElseIf lblProcent.Text > 13.71 Then
            'jeżeli wartość procentu skladek jest po wyliczeniach nieprawidłowa, pozwala jedynie na zamknięcie okna bez zapisywania wyników.
            MsgBox("Niepoprawna wartość procentu składek - nie może być większy niż 13,71%! Popraw wprowadzone dane lub zamknij okno bez zapisywania przyciskiem 'Anuluj'!")
        ElseIf txtPrzychód.Text = "" Or txtSkładki.Text = "" Or dblPrzychód = 0 Then
            'jeżeli pola kwot (przychodu lub składek)są puste
            MsgBox("Dane nie zostały wprowadzone poprawnie! Pola wartości przychodu i składek ubezpieczeń społecznych nie mogą być puste." & _
                                  " Popraw wprowadzone dane lub zamknij bez zapisywania przyciskiem 'Anuluj'.")
        Else
            ' The value is recomputed from the two variables rather than read from the label,
            ' rounded to two decimals, e.g. 274,20 / 2000,00 * 100 gives 13,71.
            frmSkładnikiMiesięczne.dblProcent = Format(((dblSkładki / dblPrzychód) * 100), "0.00") 'przekazuje zmiennej wyliczoną w tym oknie wartość do zmiennej odpowiedniej w innym oknie, aby te wartość mogły być dalej przetwarzane. Podawana jest z dwoma zerami po przecinku.
            Me.Close()
        End If

    End Sub
    
    Private Sub btnAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnuluj.Click

        'procedura przy naciśnięciu przycisku "Anuluj"
        Me.Close()

    End Sub

    Private Sub txtSkładki_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                        Handles txtSkładki.TextChanged
        'procedura przy zmianie pola txtSkładki
        If txtSkładki.Text = "" Then
            'jeżeli pole jest puste
            dblSkładki = 0 'nadanie zmiennnej 0 aby nie przerywać obliczeń w procedurze obliczenia działania
        ElseIf IsNumeric(txtSkładki.Text) = False Then
            'jeżeli wprowadzone wartości nie są liczbowe
            MsgBox("Niepoprawne dane! Wprowadzona wartość musi być liczbą!")
            ' Clearing the field raises TextChanged again, and that nested call sets dblSkładki to
            ' 0.
            txtSkładki.Text = ""
        ElseIf CDbl(txtSkładki.Text) < 0 Then
            'jeżeli wprowadzona wartość jest ujemna
            MsgBox("Niepoprawne dane! Wartość składek nie może być ujemna!")
            txtSkładki.Text = ""
        Else
            dblSkładki = Convert.ToDouble(txtSkładki.Text) 'jeżeli jest ok przypisanie zmiennej podanej wartości
        End If

        ' "0,00" is the text the Leave handler writes for zero under a comma-decimal culture, so
        ' zero income does not reach the division.
        If txtPrzychód.Text = "" Or txtPrzychód.Text = "0,00" Then
            'jeżeli pole jest puste, nie wykonywuje żadnych czynności by oczekiwać na wpisanie wartości w drugim polu
        Else
            dblPrzychód = Convert.ToDouble(txtPrzychód.Text)
            If dblSkładki > dblPrzychód Then
                'wyświetla komunikat o niepoprawności i czyści pole
                MsgBox("Nieopoprawne dane! Wartość składek ubezpieczeń społecznych nie może być większa od przychodu stanowiącego podstawę ich wyliczeń.")
                ' Contributions may never exceed the income, so the shown percentage stays between
                ' 0 and 100.
                txtSkładki.Text = ""
            Else
                lblProcent.Text = Format(((dblSkładki / dblPrzychód) * 100), "0.00") 'jeżeli wartość jest ok, wyliczana jest wartość procentu i wyświetlana w etykiecie
            End If
        End If
       
    End Sub

    Private Sub txtPrzychód_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                        Handles txtPrzychód.TextChanged
        'procedura przy zmianie pola txtPrzychód
        If txtPrzychód.Text = "" Then
            'jeżeli pole jest puste
            dblPrzychód = 0 'nadanie zmiennnej 0 aby nie przerywać obliczeń w procedurze obliczenia działania
            ' The contributions field is also disabled in the designer, so income must always be
            ' entered first.
            txtSkładki.Enabled = False 'zablokowanie wprowadzania wartości w pole składki dopóki pole przychodu jest puste
            Exit Sub
        ElseIf IsNumeric(txtPrzychód.Text) = False Then
            'jeżeli wprowadzone wartości nie są liczbowe
            MsgBox("Niepoprawne dane! Wprowadzona wartość musi być liczbą!")
            ' The nested TextChanged for the empty text resets dblPrzychód to 0 and disables the
            ' contributions field.
            txtPrzychód.Text = ""
            Exit Sub
        ElseIf CDbl(txtPrzychód.Text) > 99999.99 Then
            'jeżeli liczba jest za duża
            MsgBox("Wartość wynagrodzenia przekracza kwotę 99.999,99 zł! Program nie obsługuje wartości powyżej tej kwoty!")
            txtPrzychód.Text = ""
            ' The nested call for the cleared field has already done the reset, so nothing more
            ' may run here.
            Exit Sub 'zakończenie procedury, aby nie wykonywały się po niej kolejne instrukci
        Else
            dblPrzychód = Convert.ToDouble(txtPrzychód.Text) 'jeżeli jest ok przypisanie zmiennej podanej wartości
            txtSkładki.Enabled = True 'odblokowanie wprowadzania wartości w pole składki
        End If

        If txtSkładki.Text = "" Or txtSkładki.Text = "0,00" Then
            'jeżeli pole jest puste, nie wykonywuje żadnych czynności by oczekiwać na wpisanie wartości w drugim polu
        Else
            dblSkładki = Convert.ToDouble(txtSkładki.Text)
            If dblSkładki > dblPrzychód Then
                'wyświetla komunikat o niepoprawności i czyści pole
                MsgBox("Nieopoprawne dane! Wartość składek ubezpieczeń społecznych nie może być większa od przychodu stanowiącego podstawę ich wyliczeń.")
                ' Clearing the income also disables the contributions field through the nested
                ' TextChanged.
                txtPrzychód.Text = ""
            Else
                lblProcent.Text = Format(((dblSkładki / dblPrzychód) * 100), "0.00") 'jeżeli wartość jest ok, wyliczana jest wartość procentu i wyświetlana w etykiecie
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewriting the text raises TextChanged, which recalculates the percentage from the formatted
    ''' value.
    ''' </summary>
    Private Sub txtPrzychód_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrzychód.Leave

        'przed wykonaniem instrukcji sprawdzane jest czy w polu cokolwiek jest wpisane
        If txtPrzychód.Text = "" Then
            'jeżeli pole jest puste, nic nie jest robione
        Else
            'jeżeli coś jest wpisane następuje proces przekształcenia, najpierw wpisana liczba typu string na double by ją przekształcić i przypisać do zmiennej
            Dim dPrzychód As Double = CDbl(txtPrzychód.Text)
            'przypisanie polu przekształconej liczby z dwoma zerami po przecinku
            txtPrzychód.Text = Format(dPrzychód, "0.00")
        End If
    End Sub

    Private Sub txtSkładki_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSkładki.Leave
        'jest to wersja Sub'a wykorzystana powyżej na txtPrzychód

        If txtSkładki.Text = "" Then
            'jeżeli pole jest puste, nic nie jest robione
        Else
            ' The text is numeric here, because TextChanged clears anything IsNumeric rejects.
            Dim dSkładki As Double = CDbl(txtSkładki.Text)
            txtSkładki.Text = Format(dSkładki, "0.00")
        End If
    End Sub

    Private Sub frmOblicz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'procedura przy uruchomieniu okna
        txtPrzychód.Select() 'ustawienie focusa na pole Przychodu

    End Sub

End Class
