''' <summary>
''' Validates an 11-digit PESEL typed into txtPesel, shows the birth date, sex and age it encodes,
''' and decides whether Fundusz Pracy and FGŚP contributions apply on the date chosen in
''' dtpWyliczenie. Pesel checks the digits and fills the shared birth fields, then calls Wyliczenie.
''' Wyliczenie measures the age on the chosen date, sets the 55/60 flags through DataUkończenia,
''' sets the matching checkboxes on frmKalkulatorWynagrodzeń and calls its Wylicz. The three
''' checkboxes on this form set intSygnał, which picks the extra rule Wyliczenie applies and the
''' period it writes to lblOd and lblDo. All state lives in form-level fields shared by these
''' methods, so Wyliczenie depends on Pesel having set DataUrodzenia, intPłeć and strDzień first.
''' </summary>
Public Class frmFundusze
    Dim strPesel As String
    Dim strDzień As String
    Dim strMiesiąc As String
    Dim strRok As String
    ''' <summary>
    ''' Century prefix of the birth year: 19 by default, switched to 20 by Pesel when the month
    ''' digits are 21 to 32, and placed before the two-digit year both in the birth-date label and
    ''' in DataUrodzenia.
    ''' </summary>
    Dim IntXXWiek As Integer
    ''' <summary>
    ''' Error text shown by each rejection in Pesel and in both PESEL entry handlers.
    ''' </summary>
    Dim msg As String
    Dim strPłeć As String
    Dim intWiek As Integer
    Dim strMiesiącSłownie As String
    ''' <summary>
    ''' Numbers parsed from the PESEL. Once Pesel passes its month check, intMiesiąc has the century
    ''' offset of 20 already removed. intPłeć ends up 0 for an even sex digit and 1 for an odd one.
    ''' </summary>
    Dim intDzień As Integer, intMiesiąc As Integer, intRok As Integer, intPłeć As Integer
    Dim DataDziś As Date     'Dzisiejsza data
    Dim DataUrodzenia As Date
    Dim DataWyliczenie As Date         'Ręcznie wprowadzona data wyliczenia Funduszy
    ''' <summary>
    ''' Age on today's date, set by Pesel. The three parts are raw calendar differences of year,
    ''' month and day, not a normalised age, so the month and day parts can be negative.
    ''' </summary>
    Dim intWiekLat As Integer
    Dim intWiekMiesięcy As Integer
    Dim intWiekDni As Integer
    ''' <summary>
    ''' The same differences measured on the calculation date by Wyliczenie. Case 2 and Case 3 read
    ''' the year count after Wyliczenie has put it back to the plain calendar difference.
    ''' </summary>
    Dim intWiekLatWyliczenie As Integer
    Dim intWiekMiesięcyWyliczenie As Integer
    Dim intWiekDniWyliczenie As Integer
    ''' <summary>
    ''' Selected rule: 1 is set by chbUrlop, 2 by chbZatrudnienieUP and 3 by chbBezrobotna. 4 means
    ''' no extra rule, or an age exemption already found. It starts at 0, which matches no case in
    ''' Wyliczenie's final Select and is not treated as 4 by the PESEL entry handlers.
    ''' </summary>
    Dim intSygnał As Integer
    Dim int55 As Integer  'Zmienne reprezentujące osobę ukończoną 55 dla kobiet (1 oznacza ukończoną wiek 55 lat)
    Dim int60 As Integer   'Zmienne reprezentujące osobę ukończoną 60 dla mężczyzn (1 oznacza ukończoną wiek 60 lat)
    Dim DataWiek5560 As Date   'Data ukończenia wieku 55/60 przez kobietę/mężczyznę
    Dim DataWiek5560End As Date   'Data zakończenia pobierania składek na Fundusze dla kobiet (55) i mężczyzn (60)
    'Dla wstawiania do okna opisu kryteriów
    Dim DataWyliczenieCase1 As Date
    Dim DataWyliczenieCase2 As Date
    Dim DataWyliczenieCase3 As Date
    Dim intMiesiącCase As Integer       'Miesiąc dla poszczególnych case'ów
    Dim intRokCase As Integer           'Rok dla poszczególnych case'ów
    'Ograniczenie stosowania PIK:
    Dim DataOgraniczenie As Date        '=#05/27/2014#

    ''' <summary>
    ''' Puts the cursor in the PESEL box and shows today's date with a Polish month name, built by
    ''' hand rather than through a culture date format.
    ''' </summary>
    Private Sub frmFundusze_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtPesel.Select()           '---> pozycjonowanie pola tekstowego na początku

        'Wyznaczanie bieżącej daty:
        Dim Rok As Integer = Year(Today)
        Dim Miesiąc As Integer = Month(Today)      'Zmienne na miesiąc, dzień, rok - do wypisywania na label bez wykorzystania numerycznej wartości godziny
        Dim Dzień As Integer = DateAndTime.Day(Today)

        ' Month names are in the genitive form because they follow a day number in the label.
        Select Case Miesiąc     'Przypisanie nazwy miesiąca
            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"
        End Select

        ' Day, month name and year are joined with two spaces, so the label text does not depend
        ' on the current culture's date settings.
        lblDataDzisiejsza.Text = Dzień & "  " & strMiesiącSłownie & "  " & Rok & " " & "r."
    End Sub


    ''' <summary>
    ''' Checks the PESEL in txtPesel and fills the birth-date, sex and age labels and the shared
    ''' birth fields. Any rejection shows a message, clears the form through ZerowaniePesel and
    ''' returns before Wyliczenie runs. It returns no value, so callers read its results from the
    ''' fields.
    ''' </summary>
    Function Pesel()
        IntXXWiek = 19                '---> XX z PESEL
        msg = "Wprowadzony numer Pesel " & strPesel & " jest niepoprawny!"
        strPesel = txtPesel.Text

        ' Mid is 1-based: characters 1 and 2 are the year, 3 and 4 the month with its century
        ' offset, and 5 and 6 the day.
        strRok = Mid(strPesel, 1, 2)            '-->pobranie kolejnych pozycji numeru PESEL
        strMiesiąc = Mid(strPesel, 3, 2)
        strDzień = Mid(strPesel, 5, 2)

        ' TryParse leaves 0 on non-numeric text, so letters in the day or month end up in the zero
        ' checks below and are rejected.
        Integer.TryParse(strDzień, intDzień)
        Integer.TryParse(strMiesiąc, intMiesiąc)

        ' Month 21 to 32 marks a birth year in the 2000s. A two-digit year above the current
        ' year's last two digits would lie in the future and is rejected. Example: month digits 23
        ' give century 20 and month 3.
        If intMiesiąc >= 21 And intMiesiąc <= 32 Then
            If Val(strRok) > Year(Today) - 2000 Then
                MsgBox(msg)
                ZerowaniePesel()
                Exit Function
            Else
                IntXXWiek = 20
                intMiesiąc = intMiesiąc - 20
            End If
        Else
            ' Any other month outside 1 to 12, such as 41 or 81, is rejected, so only births in
            ' the 1900s and 2000s are accepted.
            If intMiesiąc <= 12 And intMiesiąc > 0 Then
                '---> jeżeli numer XXMMYY jest poprawny to "ok" 
            Else
                MsgBox(msg)                      '---> jeżeli nie to msg i wyzerowanie pola PESEL
                ZerowaniePesel()
                Exit Function
            End If
        End If

        ' Day ranges for 31-day and 30-day months. February is checked further down because it
        ' needs the full four-digit year.
        If intMiesiąc = 1 Or intMiesiąc = 3 Or intMiesiąc = 5 Or intMiesiąc = 7 Or intMiesiąc = 8 Or intMiesiąc = 10 Or intMiesiąc = 12 Then
            If intDzień > 31 Or intDzień <= 0 Then          '--->Sprawdzenie, czy podano poprawną liczbę dni w poszczególnych miesiącach
                MsgBox(msg)
                ZerowaniePesel()
                Exit Function
            End If
        End If

        If intMiesiąc = 4 Or intMiesiąc = 6 Or intMiesiąc = 9 Or intMiesiąc = 11 Then
            If intDzień > 30 Or intDzień <= 0 Then
                MsgBox(msg)
                ZerowaniePesel()
                Exit Function
            End If
        End If

        Integer.TryParse(strRok, intRok)
        ' Example: century 19 and year digits 00 give 1900, which divides by 100 but not by 400,
        ' so February has 28 days. Year 2000 passes the Mod 400 test and allows 29.
        Dim intRokPełny As Integer = IntXXWiek * 100 + intRok
        If intMiesiąc = 2 Then
            ' And binds tighter than Or, so this reads (divisible by 4 and not by 100) or
            ' (divisible by 400).
            If intRokPełny Mod 4 = 0 And intRokPełny Mod 100 <> 0 Or intRokPełny Mod 400 = 0 Then
                If intDzień > 29 Or intDzień <= 0 Then
                    MsgBox(msg)
                    ZerowaniePesel()
                    Exit Function
                End If
            Else
                If intDzień > 28 Or intDzień <= 0 Then
                    MsgBox(msg)
                    ZerowaniePesel()
                    Exit Function
                End If
            End If
        End If

        ' Genitive month name for the birth-date label, taken from the month with the century
        ' offset already removed.
        Select Case intMiesiąc              '---> Ustawienie nazw miesięcy
            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"
        End Select

        Integer.TryParse(strRok, intRok)

        ' The year and day digits go into the date text below as they stand, so both must be digits.
        If intDzień <> 0 And intMiesiąc <> 0 And strRok & strDzień Like "####" Then
            ' ToString("n0") of the two-digit century prints it without group separators, so it
            ' joins the year digits into a four-digit year.
            LblDataUrodzenia.Text = strDzień & " " & strMiesiącSłownie & " " & IntXXWiek.ToString("n0") & strRok & " " & "r."
        Else
            MsgBox(msg)
            ZerowaniePesel()
            Exit Function
        End If

        ' The tenth digit gives the sex. TryParse gives 0 for a non-digit, which counts as even.
        strPłeć = Mid(strPesel, 10, 1)
        Integer.TryParse(strPłeć, intPłeć)
        intPłeć = intPłeć Mod 2             '---> Jeżeli reszta z dzielenia = 0 to płeć 0 = kobieta, jeżeli =1 to mężczyzna
        If intPłeć = 0 Then
            LblPłeć.Text = "Kobieta"
        Else
            LblPłeć.Text = "Mężczyzna"
        End If

        'Wyznaczanie różnicy czasu
        DataUrodzenia = IntXXWiek & strRok & "/" & intMiesiąc & "/" & strDzień
        ' DataUrodzenia, built just above as year/month/day text from the century, year digits,
        ' month and day, is converted to Date implicitly and compared with today.
        DataDziś = Today
        ' DateDiff with DateInterval.Year counts calendar-year boundaries, not birthdays. For
        ' example, born in December and measured the next January gives 1. The month and day
        ' differences below correct this.
        intWiekLat = CInt(DateDiff(DateInterval.Year, DataUrodzenia, DataDziś))
        intWiekMiesięcy = Month(DataDziś) - Month(DataUrodzenia)
        intWiekDni = DateAndTime.Day(DataDziś) - DateAndTime.Day(DataUrodzenia)

        ' A positive month difference means this year's birthday month is past, so the calendar
        ' count is the completed age. With a count of 0 this can only mean a birth earlier in the
        ' current year.
        Select Case intWiekMiesięcy
            Case Is > 0
                If intWiekLat = 0 Then
                    'Sprawdzenie, czy osoba ma mniej niż rok, 1 rok:
                    LblWiek.Text = "Nieukończony 1 rok"
                Else
                    LblWiek.Text = "Ukończone lat: " & intWiekLat
                End If
            Case 0              'Miesiąc "0" - sprawdzić dla aktualnego roku i miesiąca urodzenia; jeżeli liczba dni jest "+" to rok ukończony, "-" to "-1" rok nieukończonego
                If intWiekDni >= 0 Then
                    LblWiek.Text = "Ukończone lat: " & intWiekLat
                Else
                    ' intWiekLat keeps the completed years, while the label shows the year in
                    ' progress, intWiekLat + 1. A birthday later in the current month of the
                    ' current year gives -1, and the PESEL is rejected as in the case below.
                    intWiekLat = intWiekLat - 1
                    If intWiekLat < 0 Then
                        MsgBox("Niepoprawny Pesel. Taka osoba się jeszcze nie urodziła!")
                        ZerowaniePesel()
                        Exit Function
                    End If
                    LblWiek.Text = "Nieukończone lat: " & intWiekLat + 1
                End If
            ' A negative month difference means the birthday is still ahead this year, so one year
            ' is taken off. A result below 0 means a birth date later in the current year.
            Case Is < 0
                intWiekLat = intWiekLat - 1
                If intWiekLat < 0 Then
                    MsgBox("Niepoprawny Pesel. Taka osoba się jeszcze nie urodziła!")
                    ZerowaniePesel()
                    Exit Function
                Else
                    LblWiek.Text = "Nieukończone lat: " & intWiekLat + 1
                End If
        End Select

        ' Recomputes the age on the calculation date and the fund decision with the birth data
        ' just set.
        Wyliczenie()
    End Function

    ''' <summary>
    ''' Clears the PESEL box and every label Pesel fills. Assigning 0 to the string fields stores
    ''' the text "0". Because txtPesel becomes empty, later calls to Wyliczenie and the checkbox
    ''' handlers stop at their empty-PESEL check.
    ''' </summary>
    Function ZerowaniePesel()
        txtPesel.Text = ""
        LblDataUrodzenia.Text = ""
        LblPłeć.Text = ""
        LblWiek.Text = ""
        lblWiekNaDzieńWyliczenia.Text = ""
        strPesel = 0
        strDzień = 0
        strMiesiąc = 0
        strRok = 0
    End Function

    ''' <summary>
    ''' Runs the PESEL check. When intSygnał is 4 afterwards, it also resets the three rule
    ''' checkboxes and shows the fund labels again. Text longer than 11 characters matches neither
    ''' case, so nothing is shown or cleared.
    ''' </summary>
    Private Sub BtnOK_Click(sender As System.Object, e As System.EventArgs) Handles BtnOK.Click
        msg = "Wprowadzony numer Pesel " & strPesel & " jest niepoprawny!"
        strPesel = txtPesel.Text

        Select Case strPesel.Length
            Case 11
                Pesel()

                ' intSygnał is 4 when Wyliczenie found an age exemption or a checkbox was cleared.
                ' Other values leave the checkboxes and their rule as they are.
                If intSygnał = 4 Then
                    chbUrlop.Checked = False
                    chbZatrudnienieUP.Checked = False
                    chbBezrobotna.Checked = False
                    chbUrlop.Enabled = True
                    chbZatrudnienieUP.Enabled = True
                    chbBezrobotna.Enabled = True
                    ' Label2 and Label3 are shown and hidden together with the two fund labels.
                    ' The rule cases hide all four while an exemption period applies.
                    Label2.Visible = True
                    Label3.Visible = True
                    LblFunduszPracy.Visible = True
                    lblFGŚP.Visible = True
                    lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
                Else
                    Exit Sub
                End If

            Case Is < 11
                MsgBox("Wprowadzony numer Pesel ma nieprawidłową długość! Pesel składa się dokładnie z 11 cyfr.")
                ZerowaniePesel()

        End Select
    End Sub

    ''' <summary>
    ''' Pressing Enter in the PESEL box runs the same steps as BtnOK_Click.
    ''' </summary>
    Private Sub txtPesel_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPesel.KeyDown
        If e.KeyCode = Keys.Enter Then
            msg = "Wprowadzony numer Pesel " & strPesel & " jest niepoprawny!"
            strPesel = txtPesel.Text

            Select Case strPesel.Length
                Case 11
                    Pesel()

                    If intSygnał = 4 Then
                        chbUrlop.Checked = False
                        chbZatrudnienieUP.Checked = False
                        chbBezrobotna.Checked = False
                        chbUrlop.Enabled = True
                        chbZatrudnienieUP.Enabled = True
                        chbBezrobotna.Enabled = True
                        Label2.Visible = True
                        Label3.Visible = True
                        LblFunduszPracy.Visible = True
                        lblFGŚP.Visible = True
                        lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
                    Else
                        Exit Sub
                    End If

                Case Is < 11
                    MsgBox("Wprowadzony numer Pesel ma nieprawidłową długość! Pesel składa się dokładnie z 11 cyfr.")
                    ZerowaniePesel()

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Changing the calculation date recomputes everything. Without a PESEL there is no birth date
    ''' to measure from, so the change only triggers the message.
    ''' </summary>
    Private Sub dtpWyliczenie_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpWyliczenie.ValueChanged
        If txtPesel.Text = "" Then
            MsgBox("Wprowadź najpierw numer Pesel!")
            Exit Sub
        Else
            Wyliczenie()
        End If
    End Sub

    ''' <summary>
    ''' Measures the age on the date in dtpWyliczenie, sets the 55/60 flags, reports the fund state
    ''' for the person's sex to frmKalkulatorWynagrodzeń, and then applies the rule chosen by
    ''' intSygnał. It is called from Pesel, from the date picker and from the three checkboxes.
    ''' </summary>
    Function Wyliczenie()
        If txtPesel.Text = "" Then
            MsgBox("Wprowadź najpierw numer Pesel!")
            Exit Function
        Else
            ' The picker's text is converted to Date implicitly. Only year, month and day
            ' differences are taken from it below.
            DataWyliczenie = dtpWyliczenie.Text
            intWiekLatWyliczenie = CInt(DateDiff(DateInterval.Year, DataUrodzenia, DataWyliczenie))
            intWiekMiesięcyWyliczenie = Month(DataWyliczenie) - Month(DataUrodzenia)
            intWiekDniWyliczenie = DateAndTime.Day(DataWyliczenie) - DateAndTime.Day(DataUrodzenia)

            ' Same year/month/day correction as in Pesel, with one difference. For a zero month
            ' difference the year count is not reduced when the day is still ahead, so
            ' DataUkończenia and the rule cases see the calendar difference there.
            Select Case intWiekMiesięcyWyliczenie
                Case Is > 0
                    If intWiekLatWyliczenie = 0 Then
                        'Sprawdzenie, czy osoba ma mniej niż rok, 1 rok:
                        lblWiekNaDzieńWyliczenia.Text = "Nieukończony 1 rok"
                    Else
                        lblWiekNaDzieńWyliczenia.Text = "Ukończone lat: " & intWiekLatWyliczenie
                        DataUkończenia()
                    End If
                Case 0              'Miesiąc "0" - sprawdzić dla aktualnego roku i miesiąca urodzenia; jeżeli liczba dni jest "+" to rok ukończony, "-" to "-1" rok nieukończonego
                    ' With a negative day difference and an unreduced count, the label shows the
                    ' year in progress, matching the "Nieukończone" wording in Pesel.
                    If intWiekDniWyliczenie >= 0 Then
                        lblWiekNaDzieńWyliczenia.Text = "Ukończone lat: " & intWiekLatWyliczenie
                        DataUkończenia()
                    Else
                        lblWiekNaDzieńWyliczenia.Text = "Nieukończone lat: " & intWiekLatWyliczenie
                        DataUkończenia()
                    End If
                Case Is < 0
                    ' The count is reduced to completed years only for the label and
                    ' DataUkończenia, then restored below, so Case 2 and Case 3 compare against
                    ' the calendar difference. Example: calculation month 3, birth month 5 and a
                    ' calendar difference of 56 give 55 completed years here.
                    intWiekLatWyliczenie = intWiekLatWyliczenie - 1
                    If intWiekLatWyliczenie < 0 Then
                        MsgBox("Niepoprawny Pesel. Taka osoba się jeszcze nie urodziła!")
                        ZerowaniePesel()
                        Exit Function
                    Else
                        lblWiekNaDzieńWyliczenia.Text = "Nieukończone lat: " & intWiekLatWyliczenie + 1
                        DataUkończenia()
                        intWiekLatWyliczenie = intWiekLatWyliczenie + 1 'Wyrównanie zmiennej po tym, jak została użyta wyżej
                    End If
            End Select
        End If

        ' intPłeć is 0 or 1 after Mod 2, so one of these two blocks runs each time this point is
        ' reached. An exemption sets intSygnał to 4, which makes the final Select leave without
        ' applying a checkbox rule.
        If intPłeć = 0 Then
            If int55 = 1 Then
                LblFunduszPracy.Text = "brak"
                lblFGŚP.Text = "brak"
                lblOpisWyboru.Text = "Zwolnienie z obowiązku opłacania składek na FP i FGŚP za kobiety, które ukończyły 55 i mężczyzn, którzy ukończyli 60 lat w trakcie miesiąca kalendarzowego przysługuje dopiero od następnego miesiąca (ale gdy 55 lub 60 urodziny przypadają pierwszego dnia danego miesiąca to wówczas zwolnienie z obowiązku opłacania tych składek przysługuje już od tego miesiąca). Oznacza to, że od wszelkich przychodów stanowiących podstawę wymiaru składek na ubezpieczenia społeczne wypłaconych (postawionych do dyspozycji) w miesiącu następującym po miesiącu, w którym pracownik ukończył wskazany wiek, składka na FP i FGŚP nie jest już opłacana. <Art. 104b ust. 2 ustawy o promocji zatrudnienia oraz art. 9b ust. 2 ustawy o ochronie roszczeń pracowniczych>"
                lblFunduszeOpis.Text = "Z uwagi na ukończenie przez pracownicę 55 roku życia składki na Fundusz Pracy i FGŚP nie są już naliczane i wynoszą 0 zł."
                intSygnał = 4
                ' The matching checkboxes on the default instance of frmKalkulatorWynagrodzeń are
                ' cleared, and its Wylicz is called below so it recomputes with them.
                My.Forms.frmKalkulatorWynagrodzeń.chbFunduszPracy.Checked = False
                My.Forms.frmKalkulatorWynagrodzeń.chbFundGwarŚwiadPrac.Checked = False
            Else
                LblFunduszPracy.Text = "naliczany"
                lblFGŚP.Text = "naliczany"
                lblOpisWyboru.Text = ""
                lblFunduszeOpis.Text = "Brak podstaw do zwolnienia z funduszy. Należy naliczyć składki na Fundusz Pracy w wysokości 2,45% oraz na FGŚP w wysokości 0,1%."
                My.Forms.frmKalkulatorWynagrodzeń.chbFunduszPracy.Checked = True
                My.Forms.frmKalkulatorWynagrodzeń.chbFundGwarŚwiadPrac.Checked = True
            End If
            My.Forms.frmKalkulatorWynagrodzeń.Wylicz()
        End If

        If intPłeć = 1 Then
            If int60 = 1 Then
                LblFunduszPracy.Text = "brak"
                lblFGŚP.Text = "brak"
                lblOpisWyboru.Text = "Zwolnienie z obowiązku opłacania składek na FP i FGŚP za kobiety, które ukończyły 55 i mężczyzn, którzy ukończyli 60 lat w trakcie miesiąca kalendarzowego przysługuje dopiero od następnego miesiąca (ale gdy 55 lub 60 urodziny przypadają pierwszego dnia danego miesiąca to wówczas zwolnienie z obowiązku opłacania tych składek przysługuje już od tego miesiąca). Oznacza to, że od wszelkich przychodów stanowiących podstawę wymiaru składek na ubezpieczenia społeczne wypłaconych (postawionych do dyspozycji) w miesiącu następującym po miesiącu, w którym pracownik ukończył wskazany wiek, składka na FP i FGŚP nie jest już opłacana. <Art. 104b ust. 2 ustawy o promocji zatrudnienia oraz art. 9b ust. 2 ustawy o ochronie roszczeń pracowniczych>"
                lblFunduszeOpis.Text = "Z uwagi na ukończenie przez pracownika 60 roku życia składki na Fundusz Pracy i FGŚP nie są już naliczane i wynoszą 0 zł."
                intSygnał = 4
                My.Forms.frmKalkulatorWynagrodzeń.chbFunduszPracy.Checked = False
                My.Forms.frmKalkulatorWynagrodzeń.chbFundGwarŚwiadPrac.Checked = False
            Else
                LblFunduszPracy.Text = "naliczany"
                lblFGŚP.Text = "naliczany"
                lblOpisWyboru.Text = ""
                lblFunduszeOpis.Text = "Brak podstaw do zwolnienia z funduszy. Należy naliczyć składki na Fundusz Pracy w wysokości 2,45% oraz na FGŚP w wysokości 0,1%."
                My.Forms.frmKalkulatorWynagrodzeń.chbFunduszPracy.Checked = True
                My.Forms.frmKalkulatorWynagrodzeń.chbFundGwarŚwiadPrac.Checked = True
            End If
            My.Forms.frmKalkulatorWynagrodzeń.Wylicz()
        End If

        ' Extra rule on top of the age check. Each active case writes its exemption period to
        ' lblOd and lblDo, overwriting what DataUkończenia put there.
        Select Case intSygnał
            Case 1                                          'Powrót z urlopów "rodzicielskich"
                lblWyliczenieTekst.Text = "Powrót z urlopu rodzicielskiego w dniu:"
                ' The exemption runs from the first day of the month after the return date to the
                ' end of the month 36 months after it. Example: a return in month 4 gives the
                ' start of month 5 to the end of month 4 three years later, which is 36 whole
                ' months.
                DataWyliczenieCase1 = DataWyliczenie.AddMonths(1)
                intMiesiącCase = Month(DataWyliczenieCase1)
                intRokCase = Year(DataWyliczenieCase1)

                Select Case intMiesiącCase
                    Case 1
                        strMiesiącSłownie = "stycznia"
                    Case 2
                        strMiesiącSłownie = "lutego"
                    Case 3
                        strMiesiącSłownie = "marca"
                    Case 4
                        strMiesiącSłownie = "kwietnia"
                    Case 5
                        strMiesiącSłownie = "maja"
                    Case 6
                        strMiesiącSłownie = "czerwca"
                    Case 7
                        strMiesiącSłownie = "lipca"
                    Case 8
                        strMiesiącSłownie = "sierpnia"
                    Case 9
                        strMiesiącSłownie = "września"
                    Case 10
                        strMiesiącSłownie = "października"
                    Case 11
                        strMiesiącSłownie = "listopada"
                    Case 12
                        strMiesiącSłownie = "grudnia"
                End Select

                lblOd.Text = "od początku " & strMiesiącSłownie & " " & intRokCase & " r."

                DataWyliczenieCase1 = DataWyliczenie.AddMonths(36)
                intMiesiącCase = Month(DataWyliczenieCase1)
                intRokCase = Year(DataWyliczenieCase1)

                Select Case intMiesiącCase
                    Case 1
                        strMiesiącSłownie = "stycznia"
                    Case 2
                        strMiesiącSłownie = "lutego"
                    Case 3
                        strMiesiącSłownie = "marca"
                    Case 4
                        strMiesiącSłownie = "kwietnia"
                    Case 5
                        strMiesiącSłownie = "maja"
                    Case 6
                        strMiesiącSłownie = "czerwca"
                    Case 7
                        strMiesiącSłownie = "lipca"
                    Case 8
                        strMiesiącSłownie = "sierpnia"
                    Case 9
                        strMiesiącSłownie = "września"
                    Case 10
                        strMiesiącSłownie = "października"
                    Case 11
                        strMiesiącSłownie = "listopada"
                    Case 12
                        strMiesiącSłownie = "grudnia"
                End Select

                lblDo.Text = "do końca " & strMiesiącSłownie & " " & intRokCase & " r."

                lblFunduszeOpis.Text = "Pracodawca nie nalicza składek na Fundusz Pracy i FGŚP dopiero od następnego miesiąca po powrocie pracownika z urlopów rodzicielskich - za miesiąc powrotu są one jeszcze naliczane."
                lblOpisWyboru.Text = "Pracodawca nie opłaca składek na Fundusz Pracy i FGŚP przez okres 36 miesięcy za pracowników powracających z urlopu macierzyńskiego, urlopu na warunkach urlopu macierzyńskiego, dodatkowego urlopu macierzyńskiego, dodatkowego urlopu na warunkach urlopu macierzyńskiego, urlopu rodzicielskiego lub urlopu wychowawczego. <Art. 104a ustawy o promocji zatrudnienia oraz art. 9a ustawy o ochronie roszczeń pracowniczych>"

                Label2.Visible = False
                Label3.Visible = False
                LblFunduszPracy.Visible = False
                lblFGŚP.Visible = False
            Case 2
                'Wyliczenie dla bezrobotnych i zatrudnienia z UP
                lblWyliczenieTekst.Text = "Dzień zawarcia umowy:"
                ' intWiekLatWyliczenie holds the calendar-year difference here. Over 50 means at
                ' least 50 completed years. At exactly 50, the month and day differences decide
                ' whether the 50th birthday has been reached by the contract date.
                Select Case intWiekLatWyliczenie
                    Case Is > 50
                        ZatrudnienieZUP()
                        Label2.Visible = False
                        Label3.Visible = False
                        LblFunduszPracy.Visible = False
                        lblFGŚP.Visible = False
                    Case 50
                        If intWiekMiesięcyWyliczenie > 0 Then
                            ZatrudnienieZUP()
                            Label2.Visible = False
                            Label3.Visible = False
                            LblFunduszPracy.Visible = False
                            lblFGŚP.Visible = False
                        ElseIf intWiekMiesięcyWyliczenie = 0 Then
                            If intWiekDniWyliczenie >= 0 Then
                                ZatrudnienieZUP()
                                Label2.Visible = False
                                Label3.Visible = False
                                LblFunduszPracy.Visible = False
                                lblFGŚP.Visible = False
                            Else
                                lblFunduszeOpis.Text = "Pracownik nie ukończył 50 roku życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                Label2.Visible = True
                                Label3.Visible = True
                                LblFunduszPracy.Visible = True
                                lblFGŚP.Visible = True
                                lblOd.Text = "nie dotyczy"
                                lblDo.Text = "nie dotyczy"
                            End If
                        End If

                        ' At a difference of 50, a contract month before the birth month means
                        ' only 49 completed years.
                        If intWiekMiesięcyWyliczenie < 0 Then
                            lblFunduszeOpis.Text = "Pracownik nie ukończył 50 roku życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                            Label2.Visible = True
                            Label3.Visible = True
                            LblFunduszPracy.Visible = True
                            lblFGŚP.Visible = True
                            lblOd.Text = "nie dotyczy"
                            lblDo.Text = "nie dotyczy"
                        End If
                    Case Else
                        lblFunduszeOpis.Text = "Pracownik nie ukończył 50 roku życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                        Label2.Visible = True
                        Label3.Visible = True
                        LblFunduszPracy.Visible = True
                        lblFGŚP.Visible = True
                        lblOd.Text = "nie dotyczy"
                        lblDo.Text = "nie dotyczy"
                End Select
                lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy i FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za osoby zatrudnione, które ukończyły 50 rok życia i w okresie 30 dni przed zatrudnieniem pozostawały w ewidencji bezrobotnych powiatowego urzędu pracy. <Art. 104b ust. 1 ustawy o promocji zatrudnienia oraz art. 9b ust. 1 ustawy o ochronie roszczeń pracowniczych>"
            Case 3
                'Diapazon dat wcześniejszy niż 27 maja 2014
                DataOgraniczenie = #05/27/2014#
                ' A calculation date before DataOgraniczenie resets the whole form: rule,
                ' checkboxes, labels and the PESEL itself.
                If DataWyliczenie < DataOgraniczenie Then
                    MsgBox("Ograniczenie poboru składek na Fundusz Pracy i FGŚP za skierowane osoby bezrobotne obowiązuje dopiero od 27 maja 2014 r.")
                    intSygnał = 4
                    chbUrlop.Checked = False
                    chbZatrudnienieUP.Checked = False
                    chbBezrobotna.Checked = False
                    chbUrlop.Enabled = True
                    chbZatrudnienieUP.Enabled = True
                    chbBezrobotna.Enabled = True
                    Label2.Visible = True
                    Label3.Visible = True
                    LblFunduszPracy.Visible = True
                    lblFGŚP.Visible = True
                    lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
                    ZerowaniePesel()
                    txtPesel.Select()
                    ' Leaves Select Case intSygnał, so the description at the end of Case 3 is not
                    ' written after the reset.
                    Exit Select

                Else
                    lblWyliczenieTekst.Text = "Dzień zawarcia umowy:"

                    ' A calendar difference under 30 is always under 30 completed years. At
                    ' exactly 30, the person is still 29 only while the birthday month or day is
                    ' ahead. Example: contract month 3, birth month 5 and a difference of 30 give
                    ' a month difference of -2, so the exemption applies.
                    Select Case intWiekLatWyliczenie
                        Case Is < 30
                            ZatrudnienieBezrobotnego()
                            Label2.Visible = False
                            Label3.Visible = False
                            LblFunduszPracy.Visible = False
                            lblFGŚP.Visible = False
                        Case 30
                            If intWiekMiesięcyWyliczenie < 0 Then
                                ZatrudnienieBezrobotnego()
                                Label2.Visible = False
                                Label3.Visible = False
                                LblFunduszPracy.Visible = False
                                lblFGŚP.Visible = False
                            ElseIf intWiekMiesięcyWyliczenie = 0 Then
                                If intWiekDniWyliczenie < 0 Then
                                    ZatrudnienieBezrobotnego()
                                    Label2.Visible = False
                                    Label3.Visible = False
                                    LblFunduszPracy.Visible = False
                                    lblFGŚP.Visible = False
                                Else
                                    lblFunduszeOpis.Text = "Pracownik ukończył 30 rok życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                    Label2.Visible = True
                                    Label3.Visible = True
                                    LblFunduszPracy.Visible = True
                                    lblFGŚP.Visible = True
                                    lblOd.Text = "nie dotyczy"
                                    lblDo.Text = "nie dotyczy"
                                End If
                            End If

                            If intWiekMiesięcyWyliczenie > 0 Then
                                lblFunduszeOpis.Text = "Pracownik ukończył 30 rok życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                Label2.Visible = True
                                Label3.Visible = True
                                LblFunduszPracy.Visible = True
                                lblFGŚP.Visible = True
                                lblOd.Text = "nie dotyczy"
                                lblDo.Text = "nie dotyczy"
                            End If
                        Case Else
                            lblFunduszeOpis.Text = "Pracownik ukończył 30 rok życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                            Label2.Visible = True
                            Label3.Visible = True
                            LblFunduszPracy.Visible = True
                            lblFGŚP.Visible = True
                            lblOd.Text = "nie dotyczy"
                            lblDo.Text = "nie dotyczy"
                    End Select

                End If

                lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy oraz FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za skierowanych zatrudnionych bezrobotnych, którzy nie ukończyli 30. roku życia. <Art. 104c ustawy o promocji zatrudnienia oraz art. 9c ustawy o ochronie roszczeń pracowniczych>"
            ' Value 4 applies no extra rule. The labels already set by the age check stay as they
            ' are.
            Case 4
                'Nie naliczania Funduszy i nic nie trzeba robić
                Exit Function

        End Select
    End Function

    ''' <summary>
    ''' Decides the 55 (women) or 60 (men) exemption on the calculation date into int55 or int60. It
    ''' sets DataWiek5560 through WpisDatKobiety or WpisDatMężczyźni. Only the flag for the current sex is
    ''' written.
    ''' </summary>
    Function DataUkończenia()

        If intPłeć = 0 Then
            Select Case intWiekLatWyliczenie
                ' The year count here is the completed age, except for a zero month difference,
                ' where it is the calendar difference.
                Case Is > 55
                    int55 = 1
                    WpisDatKobiety()
                Case 55
                    ' At exactly 55 with a zero month difference, the calculation date falls in
                    ' the birthday month. The flag is set in that month only for a birth on the
                    ' 1st. strDzień is compared with 1 numerically, so "01" matches.
                    If intWiekMiesięcyWyliczenie = 0 Then
                        If strDzień = 1 Then
                            int55 = 1
                            WpisDatKobiety()
                        Else
                            int55 = 0
                            WpisDatKobiety()
                        End If
                    Else
                        int55 = 1
                        WpisDatKobiety()
                    End If
                Case Else
                    int55 = 0
                    WpisDatKobiety()
            End Select
        End If

        If intPłeć = 1 Then
            Select Case intWiekLatWyliczenie
                Case Is > 60
                    int60 = 1
                    WpisDatMężczyźni()
                Case 60
                    If intWiekMiesięcyWyliczenie = 0 Then
                        If strDzień = 1 Then
                            int60 = 1
                            WpisDatMężczyźni()
                        Else
                            int60 = 0
                            WpisDatMężczyźni()
                        End If
                    Else
                        int60 = 1
                        WpisDatMężczyźni()
                    End If
                Case Else
                    int60 = 0
                    WpisDatMężczyźni()
            End Select
        End If

        ' DataWiek5560 is written in every branch above, so lblOd shows the date the age exemption
        ' starts or would start, whether or not the flag is set.
        lblOd.Text = "od:  " & DataWiek5560
        lblDo.Text = "do:  końca zatrudnienia"

    End Function

    ''' <summary>
    ''' First day of the exemption for a woman is the 55th birthday itself when it falls on the 1st,
    ''' otherwise the 1st of the next month. Born on the 15th of March: AddYears(55) gives 15 March,
    ''' AddMonths(1) gives 15 April, and AddDays(-15 + 1) gives 1 April. The day is taken from the
    ''' shifted date, since AddMonths turns 31 January into 28 February.
    ''' </summary>
    Function WpisDatKobiety()
        If strDzień = 1 Then
            DataWiek5560 = DataUrodzenia.AddYears(55)
        Else
            DataWiek5560 = DataUrodzenia.AddYears(55)
            DataWiek5560 = DataWiek5560.AddMonths(1)
            DataWiek5560 = DataWiek5560.AddDays((-DataWiek5560.Day) + 1)
        End If
    End Function

    ''' <summary>
    ''' Same steps as WpisDatKobiety, with 60 years for men.
    ''' </summary>
    Function WpisDatMężczyźni()
        If strDzień = 1 Then
            DataWiek5560 = DataUrodzenia.AddYears(60)
        Else
            DataWiek5560 = DataUrodzenia.AddYears(60)
            DataWiek5560 = DataWiek5560.AddMonths(1)
            DataWiek5560 = DataWiek5560.AddDays((-DataWiek5560.Day) + 1)
        End If
    End Function

    ''' <summary>
    ''' Checking the box selects rule 1 and disables the other two boxes. Unchecking it returns to
    ''' rule 4 and shows the fund labels again. Either way Wyliczenie reruns, so the labels update
    ''' at once.
    ''' </summary>
    Private Sub chbUrlop_Click(sender As System.Object, e As System.EventArgs) Handles chbUrlop.Click
        ' Without a PESEL the click is undone, since there is no birth date to compute from.
        If txtPesel.Text = "" Then
            MsgBox("Wprowadź najpierw numer Pesel!")
            chbUrlop.Checked = False
            Exit Sub
        End If
        If chbUrlop.Checked = True Then
            chbZatrudnienieUP.Enabled = False
            chbBezrobotna.Enabled = False
            lblOpisWyboru.Text = "Pracodawca nie opłaca składek na Fundusz Pracy i FGŚP przez okres 36 miesięcy za pracowników powracających z urlopu macierzyńskiego, urlopu na warunkach urlopu macierzyńskiego, dodatkowego urlopu macierzyńskiego, dodatkowego urlopu na warunkach urlopu macierzyńskiego, urlopu rodzicielskiego lub urlopu wychowawczego (począwszy od następnego miesiąca po powrocie z ww. urlopów). <Art. 104a ustawy o promocji zatrudnienia oraz art. 9a ustawy o ochronie roszczeń pracowniczych>"
            intSygnał = 1
        Else
            chbZatrudnienieUP.Enabled = True
            chbBezrobotna.Enabled = True
            lblOpisWyboru.Text = ""
            Label2.Visible = True
            Label3.Visible = True
            LblFunduszPracy.Visible = True
            lblFGŚP.Visible = True
            intSygnał = 4
            lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
        End If
        Wyliczenie()
    End Sub

    ''' <summary>
    ''' Same pattern as chbUrlop_Click, selecting rule 2.
    ''' </summary>
    Private Sub chbZatrudnienieUP_Click(sender As System.Object, e As System.EventArgs) Handles chbZatrudnienieUP.Click
        If txtPesel.Text = "" Then
            MsgBox("Wprowadź najpierw numer Pesel!")
            chbZatrudnienieUP.Checked = False
            Exit Sub
        End If
        If chbZatrudnienieUP.Checked = True Then
            chbUrlop.Enabled = False
            chbBezrobotna.Enabled = False
            lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy i FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za osoby zatrudnione, które ukończyły 50. rok życia i w okresie 30 dni przed zatrudnieniem pozostawały w ewidencji bezrobotnych powiatowego urzędu pracy. <Art. 104b ust. 1 ustawy o promocji zatrudnienia oraz art. 9b ust. 1 ustawy o ochronie roszczeń pracowniczych>"
            intSygnał = 2
        Else
            chbUrlop.Enabled = True
            chbBezrobotna.Enabled = True
            lblOpisWyboru.Text = ""
            Label2.Visible = True
            Label3.Visible = True
            LblFunduszPracy.Visible = True
            lblFGŚP.Visible = True
            intSygnał = 4
            lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
        End If
        Wyliczenie()
    End Sub

    ''' <summary>
    ''' Same pattern as chbUrlop_Click, selecting rule 3. Wyliczenie then checks the calculation
    ''' date against DataOgraniczenie before any age test.
    ''' </summary>
    Private Sub chbBezrobotna_Click(sender As Object, e As System.EventArgs) Handles chbBezrobotna.Click
        If txtPesel.Text = "" Then
            MsgBox("Wprowadź najpierw numer Pesel!")
            chbBezrobotna.Checked = False
            Exit Sub
        End If
        If chbBezrobotna.Checked = True Then
            chbZatrudnienieUP.Enabled = False
            chbUrlop.Enabled = False
            lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy oraz FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za skierowanych zatrudnionych bezrobotnych, którzy nie ukończyli 30. roku życia. <Art. 104c ustawy o promocji zatrudnienia oraz art. 9c ustawy o ochronie roszczeń pracowniczych>"
            intSygnał = 3
        Else
            chbZatrudnienieUP.Enabled = True
            chbUrlop.Enabled = True
            lblOpisWyboru.Text = ""
            Label2.Visible = True
            Label3.Visible = True
            LblFunduszPracy.Visible = True
            lblFGŚP.Visible = True
            intSygnał = 4
            lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"
        End If
        Wyliczenie()
    End Sub

    ''' <summary>
    ''' Writes a 12-month exemption period from the start of the month after the contract date in
    ''' DataWyliczenie to the end of the same month a year later. Example: a contract in month 5
    ''' covers months 6 to 12 and 1 to 5, twelve in all. It shares DataWyliczenieCase1,
    ''' intMiesiącCase and intRokCase with Case 1 in Wyliczenie.
    ''' </summary>
    Function ZatrudnienieZUP()
        'Zatrudniony z UP:
        DataWyliczenieCase1 = DataWyliczenie.AddMonths(1)
        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)

        Select Case intMiesiącCase
            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"
        End Select

        lblOd.Text = "od początku " & strMiesiącSłownie & " " & intRokCase & " r."

        ' AddMonths keeps the day where it can and clamps it to the month's length. Only month and
        ' year are read here, so the day never affects the label.
        DataWyliczenieCase1 = DataWyliczenie.AddMonths(12)
        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)

        Select Case intMiesiącCase
            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"
        End Select

        lblDo.Text = "do końca " & strMiesiącSłownie & " " & intRokCase & " r."

        lblFunduszeOpis.Text = "Pracodawca nie nalicza składek na Fundusz Pracy i FGŚP dopiero od następnego miesiąca po zawarciu umowy o pracę z osobą zatrudnianą z UP - za miesiąc zawarcia umowy są one jeszcze naliczane."

    End Function

    ''' <summary>
    ''' Same period calculation as ZatrudnienieZUP, with the description for a hired unemployed
    ''' person under 30.
    ''' </summary>
    Function ZatrudnienieBezrobotnego()

        'powtórka dla zatrudnienia osoby bezrobotnej
        DataWyliczenieCase1 = DataWyliczenie.AddMonths(1)
        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)

        Select Case intMiesiącCase
            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"
        End Select

        lblOd.Text = "od początku " & strMiesiącSłownie & " " & intRokCase & " r."

        DataWyliczenieCase1 = DataWyliczenie.AddMonths(12)
        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)

        Select Case intMiesiącCase
            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"
        End Select

        lblDo.Text = "do końca " & strMiesiącSłownie & " " & intRokCase & " r."

        lblFunduszeOpis.Text = "Pracodawca nie nalicza składek na Fundusz Pracy i FGŚ dopiero od następnego miesiąca po zawarciu umowy o pracę ze skierowaną osobą bezrobotną, która nie ukończyła 30 roku życia - za miesiąc zawarcia umowy są one jeszcze naliczane."

    End Function

    ''' <summary>
    ''' Hides rather than closes, so the form and all its fields keep their values until it is shown
    ''' again.
    ''' </summary>
    Private Sub btnPowrót_Click(sender As Object, e As System.EventArgs) Handles btnPowrót.Click
        Me.Hide()                           '----> Zakrycie aktywnego formularza - używać "Me.Show" do jego odkrycia

    End Sub

End Class
