Option Explicit On
''' <summary>
''' Dialog that prorates a fixed monthly gross salary by hours worked and copies the result into the
''' main calculator's gross field. Every edit to the month, hours or salary recomputes at once
''' through Wylicz.
''' </summary>
Public Class frmMiesiac

    'Deklaracja zmnniej o charakterze numerycznym typu Integer z liczbą godzin przepracowaną w miesiącu,
    Private intIlośćGodzinPrzepracowanych As Integer
    'ze wynagnrodzeniem stałem typu Double,
    Private dblWynagrodzenieStałe As Double
    'z wynagrodzeniem przypadającym proporcjonalnie do przepracowanych godzin takze typu Double
    Private dblWynagrodzenieNiepełne As Double
    'z liczbą godzin przypadajacyvh do przepracowania  w danym miesiącu,
    Private intIlośćGodzinDoPrzepracowania As Integer
    'i z liczbą godzin nieprzepracowanych w miesiącu
    Private intIlośćGodzinNieprzepracowanych As Integer


    ''' <summary>
    ''' Clearing the two inputs fires their TextChanged handlers, so Wylicz runs and blanks the
    ''' result before the main form is switched back to the full-month option.
    ''' </summary>
    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click
        'Czynność po kliknięcię przycisku 'Anuluj'
        txtIlośćGodzinPrzepracowanych.Clear()
        txtWynagrodzenieStałe.Clear()
        'Ustawienie w Form2 zaznaczenia na opcji 'Umowa o pracę - miesiąc pełny', czyli ustawienie dla opcji miesiąc niepełny się wyłącza
        frmKalkulatorWynagrodzeń.rdbPelen.Checked = True
        'Zamknięcie okna dialogowego
        Me.Close()

    End Sub

    ''' <summary>
    ''' Recomputes the result from the current inputs. Empty hours or salary, or a salary of 0 or
    ''' unparsable, gives an empty result. Zero hours gives "0,00". Hours above the monthly
    ''' requirement, or a salary above 500000, shows a message and clears that field.
    ''' </summary>
    Public Function Wylicz()
        'Funkcja na wyliczanie dla niepełnych miesięcy
        '---------------------------------------------

        'Deklaracje zmiennych wewnętrznych dla funkcji Wylicz o charakterze numerycznym typu Integer
        Dim intRok As Integer
        'określonych dla miesięcy pełnych
        Dim intMiesiac As Integer
        'posłużą do wydobycia wartości liczby godzin przy każdym miesiącu
        Dim intLiczbaGodzin2020() As Integer
        'lub

        'Dla frmMiesiąc-------------------------------
        Dim intLiczbaGodzin2021() As Integer
        '----------------------------------------------
        'posłużą do wydobycia wartości liczby godzin przy każdym miesiącu



        'wyłuskanie wartości roku i miesiąca z pozycji ComboBox'a
        Select Case frmKalkulatorWynagrodzeń.cmbRok.SelectedIndex
            'wyłuskanie wartości z przypisaniem do odpowiedniej zmiennej
            Case 0 : intRok = 2021
            ' Index 0 of the main form's year list is 2021 and index 1 is 2020. Any other index
            ' leaves intRok at 0, so neither hours table is used below.
            Case 1 : intRok = 2020
        End Select
        Select Case cmbMiesiąc.SelectedIndex
            'cmbMiesiac.SelectedIndex = 0, czyli styczeń, a SelectedIndex = liczba porządkowa  wybranego elementu listy 
            'wyłuskanie wartości z przypisaniem do odpowiedniej zmiennej
            Case 0 : intMiesiac = 1
            Case 1 : intMiesiac = 2
            Case 2 : intMiesiac = 3
            Case 3 : intMiesiac = 4
            Case 4 : intMiesiac = 5
            Case 5 : intMiesiac = 6
            Case 6 : intMiesiac = 7
            Case 7 : intMiesiac = 8
            Case 8 : intMiesiac = 9
            Case 9 : intMiesiac = 10
            Case 10 : intMiesiac = 11
            Case 11 : intMiesiac = 12
        End Select

        'Oznaczenie kolejnymi liczbami miesięcy roku od 1 do 12, dla latwiejszego przyporządkowania liczby godzin przypadający dla
        'danego miesiąca - zgodnie z w kotra dana liczba występuje rok rocznie, czyli kolejność jest miesięczna roczna stała; jeżeli miesiąc jest styczeń, to jego liczba porządkowa wynosi 1, luty - 2, itd.

        'Przydzielenie dla zmiennej intLiczbGodzin wartości tablicy liczb godzin dla kolejnych liczb tablicy od 0 do 11 (12 liczb)
        intLiczbaGodzin2020 = {168, 160, 176, 168, 160, 168, 184, 160, 176, 176, 160, 168}
        ' The Select below uses the first table for 2020 and this one for 2021. Each holds twelve
        ' monthly hour counts, indexed by month number minus 1.
        intLiczbaGodzin2021 = {152, 160, 184, 168, 152, 168, 176, 176, 176, 168, 160, 176}
        Select Case intRok
            'Dla roku 2020
            Case 2020
                txtLiczbaGodzinDoPrzepracowania.Text = intLiczbaGodzin2020(intMiesiac - 1)
            Case 2021
                txtLiczbaGodzinDoPrzepracowania.Text = intLiczbaGodzin2021(intMiesiac - 1)
        End Select
        'Pozycja miesiąca na ComboBox'ie przeliczona na przyporządkowaniu indeksowanemu jest
        'p0mniejszona o liczbę 1 ponieważ Combobox'y zaczynają numerować od 0 a nie od 1, czyli styczeń ma numer 0, a nie 1.

        'Przypisanie wartości tekstowych z pola tekstowego do liczbowych dla następnie możliwości obliczań matematycznych
        Integer.TryParse(txtIlośćGodzinPrzepracowanych.Text, intIlośćGodzinPrzepracowanych)
        ' The required hours are read back from the box just filled. If no year matched, the box
        ' keeps its earlier text, or parses to 0 when empty, so any positive hours worked then
        ' fail the check below.
        Integer.TryParse(txtLiczbaGodzinDoPrzepracowania.Text, intIlośćGodzinDoPrzepracowania)

        'Wyliczenie--------------------------------------------------------------------------

        'Jeżeli pole liczby przepracowanych godzin jest puste, to do pola wynagrodzenia na niepełny miesiąc wstaw pusty (puste "")
        If (txtIlośćGodzinPrzepracowanych.Text = "") Then
            ' An empty result is what btnZatwierdz checks to refuse confirmation.
            txtWynagrodzenieNiepełne.Text = ""
        Else
            'Jeżeli 
            'Wprowadzona liczba przepracowanych godzin 0?
            If (intIlośćGodzinPrzepracowanych = 0) Then
                'Jeżeli tak to wynagrodzenie za niepełny miesiąc 0.00
                txtWynagrodzenieNiepełne.Text = "0,00"
            Else
                'Jeżeli 
                'Ilość przepracowanych godzin jest większa od przewidzianej dla pełnego miesiąca?
                If intIlośćGodzinPrzepracowanych > intIlośćGodzinDoPrzepracowania Then
                    'Jeżeli tak, to informacja o nieprawidłowości i pozostawienie pola liczby przepracowanych godzin 0
                    MsgBox("Ilość godzin przepracowanych nie może być większa od ilości godzin przypadających do przepracowania w danym miesiącu!")
                    ' Clear fires TextChanged, so Wylicz runs again with empty hours and blanks
                    ' the result.
                    txtIlośćGodzinPrzepracowanych.Clear()
                Else
                    'Jeżeli nie
                    'Jeżeli 
                    'Pole wynagrodzenia dla pełnego miesiąca jest puste?
                    If txtWynagrodzenieStałe.Text = "" Then
                        txtWynagrodzenieNiepełne.Text = ""
                    Else
                        'Jeżeli nie
                        'przypisanie wartości tekstowej pola wynagrodzenia za pełny miesiąc do zmiennej dblWynagrodzenieStałe
                        'aby zakomunikować program odczytanie i dokonywanie dla tego wynagrodzenia obliczeń matematycznych
                        Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)
                        'Jeżeli 
                        'Wprowadzona wartość wynagrodzenia za pełny miesiąc jest zerowa?
                        If dblWynagrodzenieStałe = 0 Then
                            'Jeżeli tak, to pole wynagrodzenia za niepełny miesiąc pozostaje puste
                            txtWynagrodzenieNiepełne.Text = ""
                        Else
                            'Jeżeli nie
                            'Jeżeli wartość wynagrodzenia za pełny miesiąc jest większa niż 500.000,00?
                            If dblWynagrodzenieStałe > 500000 Then
                                'Jeżeli tak, to informacja o nieprawidłowości i puste pole wynagrodzenia za pełny miesiąc pole wynagrodzenia za pełny miesiąc
                                MsgBox("Wynagrodzenie brutto musi być większe od 0 i nie większe od 500.000,00")
                                ' As with the hours field, Clear reruns Wylicz, which finds an
                                ' empty salary and leaves the result blank.
                                txtWynagrodzenieStałe.Clear()
                            Else
                                'Jeżeli nie
                                'Obliczenie liczby godzin nieprzepracowanych
                                intIlośćGodzinNieprzepracowanych = intIlośćGodzinDoPrzepracowania - intIlośćGodzinPrzepracowanych

                                'Zaokrąglenie--------------------------------------------
                                ' Pay is cut by the hourly rate times the unworked hours and
                                ' rounded to 2 places. Example: salary 5000, 168 required, 126
                                ' worked gives 42 unworked, so 5000 - 5000 / 168 * 42 = 3750.00.
                                dblWynagrodzenieNiepełne = System.Math.Round(dblWynagrodzenieStałe - dblWynagrodzenieStałe / intIlośćGodzinDoPrzepracowania * intIlośćGodzinNieprzepracowanych, 2, MidpointRounding.AwayFromZero)
                                '---------------------------------------------------------
                                'Zaokrąglenie wielkości po przecinku
                                'do 2 cyfr po przecinku
                                'przypisana do pola wynagrodzeniaza niepełny miesiąc
                                'jako tekst

                                'Wartość dla pola wynagrodzenia za niepełny miesiąc przekształcona z liczbowej do tekstu
                                txtWynagrodzenieNiepełne.Text = dblWynagrodzenieNiepełne.ToString("n2")
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Setting SelectedIndex in frmMiesiac_Load also fires this. Wylicz reads the year from the
    ''' main form's list, not txtRok, so it does not matter that txtRok is filled afterwards.
    ''' </summary>
    Private Sub cmbMiesiąc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMiesiąc.SelectedIndexChanged
        'Czynność po wyborze z listy (ComboBox) miesiąca
        'Wywołanie procedury Wylicz
        Wylicz()
    End Sub

    ''' <summary>
    ''' Clearing fires TextChanged, so each click also blanks the result until hours are typed
    ''' again.
    ''' </summary>
    Private Sub txtIlośćGodzinPrzepracowanych_Click(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.Click
        'Czynność po kliknięciu myszką w polu
        'Czyszczenie pola
        txtIlośćGodzinPrzepracowanych.Clear()
    End Sub

    Private Sub txtIlośćGodzinPrzepracowanych_TextChanged(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.TextChanged
        'Czynność po wpisaniu coś do pola
        Wylicz()

    End Sub

    ''' <summary>
    ''' Clearing fires TextChanged, so the result is recomputed as empty.
    ''' </summary>
    Private Sub txtWynagrodzenieStałe_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieStałe.Click
        txtWynagrodzenieStałe.Clear()
    End Sub

    Private Sub txtWynagrodzenieStałe_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzenieStałe.TextChanged
        Wylicz()
    End Sub

    ''' <summary>
    ''' Filters typing in both numeric fields. Backspace is tested first, so none of the limits
    ''' below can block deleting. The other branch uses "." when the culture separator is not ",".
    ''' Hours are whole numbers, so their field takes no separator.
    ''' </summary>
    Private Sub txtText_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIlośćGodzinPrzepracowanych.KeyPress, txtWynagrodzenieStałe.KeyPress
        'Czynności po wprowadzeniu z klawiatury znaków do pola tekstowego
        Dim strDecimalSeparator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        'Deklaracja zmiennej danego opisywanego obiektu do zmiennej temp o określonej klasie jako System.Windows.Forms.TextBox
        Dim temp As TextBox = DirectCast(sender, TextBox)

        'Jak pole wyboru rozdzielacza dziesiątkowego jest ','
        If e.KeyChar = ChrW(Keys.Back) Then ' <== Backspace character
            ' Backspace je ok - zezwól na usunięcie ostatniego znaku z pola tekstowego
            e.Handled = False
        ElseIf strDecimalSeparator = "," Then
            'Jeżeli wprowdzany znak jest '.' zamień go na wybrany przez Ciebie rozdzielacz dziesiątkowy
            '(EN) If the key pressed is '.' replace with the default 
            'decimal separator as set in Region and Language in Control Panel
            If e.KeyChar = "." Then
                ' A typed "." becomes the culture's ",", so either key gives a value that
                ' Double.TryParse in Wylicz can read.
                e.KeyChar = ","
            End If
            'Jeżeli wprowdzany znak jest ',' i w polu już jest jakikolwiek znak rozdzielacza dziesiątkowwgo zablokuj prawo wprowadznia więcej niż
            'jeden width rozdzielacz dziesiątkowy ',' do pola tekstowego
            If e.KeyChar = "," And temp.Text.Contains(",") Then
                ' Only one separator is allowed in the box.
                e.Handled = True
            End If
            'Jeżeli wprowdzany znak jest ',' i na pozycji pierwszego znaku w  polu zablokuj prawo wprowadzenia znaku
            'pola tekstowego dla pozycji pierwszej (przed cyframi) - do wyników działań nie będzie można dodać znaku
            '(EN) If the key is the point and were in First place it means that we are trying to enter a
            'decimal number less than 1.
            If e.KeyChar = "," And temp.SelectionStart = 0 Then
                ' A separator cannot go first, so a value never starts with ",".
                e.Handled = True
            End If
            'Jeżeli wprowdzany znak jest '0' i na pozycji drugiego znaku w  polu  i za pozycją 1 sktyruje cRight (na prawo) od rozdzielacza
            'dziesiątkowego po pozycji 2 jest znak  '0' zablokuj prawo wprowadzenia znaku '0' na pozycji 2 od lewej
            'to powtórne dodanie liczby po liczbie '0'n pozycji 2
            'nie zmieniło by wartości wprowadzanej liczby itp, liczba się nie zmieni (się nie zmienia)
            '(EN) If the key is '0' and we are entering the second
            'position of the text and also are in the the second decimal 
            ''position (from the right of the point) then 
            'we won't allow to enter more numbers because the value wont change.
            'Allowing this would keep the cursor in position so 
            'the next number would be entered at the end of all the 
            'decimal numbers but this number would be inserted in the 
            'second decimal position so it could change the value and 
            'because the second position (decimal) is not well rounded.
            If e.KeyChar = "0" And temp.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(temp.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            'Jeżeli wprowdzany znak jest '0' i na pozycji drugiego znaku w  polu  i za pozycją 1 sktyruje cRight (na prawo) od rozdzielacza
            'dziesiątkowego po pozycji 2 jest znak  ',' zablokuj prawo wprowadzenia znaku ',' na pozycji 2 od lewej
            'If de key is not the point and were in second position of the text and in the First character of the textbox is a zero don't allow more numbers in First position
            '(EN) If the key is not the point and we are entering the 
            'second position and the first character is a 0, then don't allow 
            'the character to be entered because it would change the value
            If e.KeyChar <> "," And temp.SelectionStart = 1 Then
                ' With "0" as the first character and the caret after it, only the separator is
                ' accepted. "0," is allowed, but "01" and "00" are refused.
                If Microsoft.VisualBasic.Left(temp.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            'Jeżeli pozycja punktu dziesiątkowego inna niż 1.
            'Jeżeli cRight (prawo) od pozycji punktu dziesiątkowego po pozycji 2 jest
            'znak pierwszy w polu tekstowym to zabloknuj dalsze wprowdzanie znaku ',' 
            '(EN) If le point is different from -1 and we reached the 3rd character
            'then stop writing
            If temp.Text.IndexOf(",") <> -1 Then
                ' Once two digits follow the separator, a further key after it is refused unless
                ' it replaces a selection. For "12,34" the separator is at index 2 and the length
                ' 5 reaches 2 + 3.
                If temp.Text.Length >= temp.Text.IndexOf(",") + 3 And temp.SelectionStart > temp.Text.IndexOf(",") And temp.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If
            ' Now only allow digits and the decimal separator

            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," And temp IsNot txtIlośćGodzinPrzepracowanych Then
                ' Digits and the separator get through because Handled is left False. The call
                ' only passes the event to the form's own OnKeyPress.
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        Else
            ' Assume '.' as decimal separator
            'Jeżeli wprowdzany znak jest ',' zamień go na '.'
            If e.KeyChar = "," Then
                ' A typed "," is turned into "." so the text stays in the culture's format.
                e.KeyChar = "."
            End If
            'Jeżeli wprowdzany znak jest '.' i w polu już jest jakikolwiek znak rozdzielacza dziesiątkowwgo zablokuj prawo wprowadznia więcej
            'jeden rozdzielacz dziesiątkowy ',' do pola tekstowego 
            If e.KeyChar = "." And temp.Text.Contains(".") Then
                e.Handled = True
            End If
            'Jeżeli wprowdzany znak jest '.' i na pozycji pierwszego znaku w polu zablokuj prawo wprowadzenia znaku
            'pola tekstowego dla pozycji pierwszej (przed cyframi) - do wyników działań nie będzie można dodać znaku
            If e.KeyChar = "." And temp.SelectionStart = 0 Then
                e.Handled = True
            End If
            'Jeżeli wprowdzany znak jest '0' i na pozycji drugiego znaku w  polu  i za pozycją 1 sktyruje cRight (na prawo) od rozdzielacza
            'dziesiątkowego po pozycji 2 jest znak  '0' zablokuj prawo wprowadzenia znaku '0' na pozycji 2 od lewej
            If e.KeyChar = "0" And temp.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(temp.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            'Jeżeli wprowdzany znak jest '0' i na pozycji drugiego znaku w  polu  i za pozycją 1 sktyruje cRight (na prawo) od rozdzielacza
            'dziesiątkowego po pozycji 2 jest znak  ',' zablokuj prawo wprowadzenia znaku ',' na pozycji 2 od lewej
            If e.KeyChar <> "." And temp.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(temp.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            'Jeżeli pozycja punktu dziesiątkowego inna niż 1.
            'Jeżeli cRight (prawo) od pozycji punktu dziesiątkowego po pozycji 2 jest
            'znak pierwszy w polu tekstowym to zabloknuj dalsze wprowdzanie znaku ',' 
            If temp.Text.IndexOf(".") <> -1 Then
                ' The same two-decimal limit as the "," branch. For "7.50" the length 4 reaches 1
                ' + 3.
                If temp.Text.Length >= temp.Text.IndexOf(".") + 3 And temp.SelectionStart > temp.Text.IndexOf(".") And temp.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If
            'Teraz dla (dowolnego) rozdzielacza dziesiatkowego
            'Pozwalaj tylko cyfry i rozdzielacze dziesiątkowe
            If Char.IsDigit(e.KeyChar) Or (e.KeyChar = "," Or e.KeyChar = ".") And temp IsNot txtIlośćGodzinPrzepracowanych Then
                ' "," is still let through here, but any "," key was already changed to "." above.
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The month starts at January, and the year shown is the text of the main form's year list.
    ''' </summary>
    Private Sub frmMiesiac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Ustawienie listy na miesiące w Combo na styczeń
        cmbMiesiąc.SelectedIndex = 0
        'Ustawienie roku w okienku pola tkstowego na rok ustawiony wuz w Combo
        txtRok.Text = frmKalkulatorWynagrodzeń.cmbRok.Text
    End Sub

    Private Sub btnZatwierdz_Click(sender As Object, e As EventArgs) Handles btnZatwierdz.Click
        ' An empty result covers every case where Wylicz found missing, zero-salary or rejected
        ' input.
        If txtWynagrodzenieNiepełne.Text = "" Then
            MsgBox("Uwaga!" & vbCrLf & vbCrLf & "Wprowadź pełne dane dotyczące niepełnego miesiąca: ilość godzin przepracowanych i kwotę wynagrodzenia.")
        Else
            ' The text is copied exactly as formatted with "n2", so it follows the current culture
            ' and may hold group separators.
            frmKalkulatorWynagrodzeń.txtBrutto.Text = txtWynagrodzenieNiepełne.Text
            ' The dialog is hidden, not closed, so the form instance keeps the entered values.
            ' Cancel closes it instead.
            Me.Hide()
        End If
    End Sub


End Class
