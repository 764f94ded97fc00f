' Sets up the contract-type, contribution and PPK controls of the salary calculator form, and
' builds a twelve-month table from the current single-month results. Each event handler first
' brings the dependent check boxes, radio buttons and text boxes into a state that fits the chosen
' option, then calls Wylicz, so Wylicz always reads the latest choices. Many handlers set Checked
' or Text on other controls, which raises those controls' handlers too, so one click can run
' Wylicz several times. Symulacja copies form-level result fields into the months picked with
' cmbOd and cmbDo, writes zeros in all other months and totals every column.
Imports System.Windows.Forms

Partial Public Class frmKalkulatorWynagrodzeń
    Inherits Form

    'CYWILNOPRAWNA CHECKED CHANGED
    Private Sub rdbCywilnoprawna_CheckedChanged(sender As Object, e As EventArgs) Handles rdbCywilnoprawna.CheckedChanged

        ' This runs when the button gains the check and also when it loses the check to another
        ' contract type. The checked branch sets up the form for a civil-law contract. The other
        ' branch only re-enables the two extra-amount boxes that the checked branch locks.
        If rdbCywilnoprawna.Checked = True Then
            lblWynagrodzenie.Text = "Wynagrodzenie brutto:"
            lblKosztyPracodawcy.Text = "Łączne koszty zleceniodawcy:"
            ' Sick pay is set to zero because Symulacja adds dblWynagrodzenieChorobowe to the
            ' brutto column.
            dblWynagrodzenieChorobowe = 0
            ' Setting Checked raises chbEmerytalneRentowe_CheckedChanged when the value actually
            ' changes. That handler locks the health box, ticks both fund boxes and calls Wylicz
            ' before this method goes on.
            chbEmerytalneRentowe.Checked = True
            chbChorobowe.Checked = False
            chbZdrowotne.Checked = True

            chbEmerytalneRentowe.Enabled = True
            chbChorobowe.Enabled = True

            'blokada odprowadzania ZUS w rozliczeniu cywilnoprawnym
            If chbEmerytalneRentowe.Checked = True Then
                chbZdrowotne.Checked = True
                chbZdrowotne.Enabled = False
            Else
                chbZdrowotne.Enabled = True
            End If


            ' The full-time and part-time choice does not apply to this contract, so both radios
            ' are cleared and locked.
            rdbPelen.Checked = False
            rdbPelen.Enabled = False

            rdbNiepelny.Checked = False
            rdbNiepelny.Enabled = False

            ' The cost radios are relabelled as 20%, 50% and actual costs for this contract, and
            ' the first one is preselected.
            rdbMiejscowy.Checked = True
            rdbMiejscowy.Enabled = True
            rdbMiejscowy.Text = "20%"

            rdbZamiejscowy.Enabled = True
            rdbZamiejscowy.Text = "50%"

            rdbBrak.Enabled = True
            rdbBrak.Text = "Rzeczywiste"

            ' When actual costs is selected, the entry box is unlocked and shows a prompt.
            ' Otherwise it is emptied and locked.
            If rdbBrak.Checked = True Then
                txtKUPRzeczywiste.Enabled = True
                txtKUPRzeczywiste.Text = "wprowadź..."
            Else
                txtKUPRzeczywiste.Enabled = False
                txtKUPRzeczywiste.Text = ""
            End If

            chbKwotaZmniejszająca.Checked = False
            chbKwotaZmniejszająca.Enabled = False

            ' Clear raises txtDodatkowyZUS_TextChanged, so Wylicz runs while the box is empty.
            txtDodatkowyZUS.Clear()
            txtDodatkowyZUS.Enabled = False

            txtDodatkowyPrzychod.Clear()
            txtDodatkowyPrzychod.Enabled = False

            ' Lump-sum settlement overrides the cost radios set above: it forces rdbPonad26, locks
            ' rdbDo26 and leaves no cost option selected. The same rules are in
            ' chbRozliczenieRyczaltowe_CheckedChanged, so both places must be changed together.
            If chbRozliczenieRyczaltowe.Checked = True Then
                rdbPonad26.Checked = True
                rdbDo26.Enabled = False

                rdbMiejscowy.Enabled = False
                rdbZamiejscowy.Enabled = False
                rdbBrak.Enabled = False

                rdbMiejscowy.Checked = False
                rdbZamiejscowy.Checked = False
                rdbBrak.Checked = False

                txtKUPRzeczywiste.Clear()
            Else
                rdbDo26.Enabled = True
                rdbMiejscowy.Enabled = True
                rdbZamiejscowy.Enabled = True
                rdbBrak.Enabled = True
                rdbMiejscowy.Checked = True
            End If

            chbStudent.Enabled = True

            ' The management-board and managerial-contract options are unticked and locked for
            ' this contract type.
            chbCzlonekZarzaduOgolne.Checked = False
            chbCzlonekZarzaduOgolne.Enabled = False
            chbCzlonekZarzaduRyczalt.Checked = False
            chbCzlonekZarzaduRyczalt.Enabled = False
            chbKontraktMenedzerski.Checked = False
            chbKontraktMenedzerski.Enabled = False

            chbPPK.Enabled = True

        Else
            txtDodatkowyZUS.Enabled = True
            txtDodatkowyPrzychod.Enabled = True
        End If

        ' This runs after either branch, so the results always follow the contract-type change.
        Wylicz()


    End Sub


    'ODZIELO CHECKED CHANGED
    Private Sub rdbOdzieło_CheckedChanged(sender As Object, e As EventArgs) Handles rdbODzielo.CheckedChanged
        ' This follows the same pattern as the civil-law handler, but here every social and health
        ' contribution box is unticked and locked, because this contract carries none of them.
        If rdbODzielo.Checked = True Then
            lblWynagrodzenie.Text = "Honorarium:"
            lblKosztyPracodawcy.Text = "Łączne koszty zlecającego dzieło:"
            dblWynagrodzenieChorobowe = 0
            chbEmerytalneRentowe.Checked = False
            chbChorobowe.Checked = False
            chbZdrowotne.Checked = False

            chbEmerytalneRentowe.Enabled = False
            chbChorobowe.Enabled = False
            chbZdrowotne.Enabled = False

            rdbPelen.Checked = False
            rdbPelen.Enabled = False

            rdbNiepelny.Enabled = False
            rdbNiepelny.Checked = False

            rdbMiejscowy.Checked = True
            rdbMiejscowy.Enabled = True
            rdbMiejscowy.Text = "20%"

            rdbZamiejscowy.Enabled = True
            rdbZamiejscowy.Text = "50%"

            rdbBrak.Enabled = True
            rdbBrak.Text = "Rzeczywiste"

            If rdbBrak.Checked = True Then
                txtKUPRzeczywiste.Enabled = True
                txtKUPRzeczywiste.Text = "wprowadź..."
            Else
                txtKUPRzeczywiste.Enabled = False
                txtKUPRzeczywiste.Text = ""
            End If

            chbKwotaZmniejszająca.Checked = False
            chbKwotaZmniejszająca.Enabled = False

            ' Unlike the civil-law handler, the over-26 choice is forced here whatever the
            ' lump-sum setting is.
            rdbPonad26.Checked = True
            rdbDo26.Enabled = False

            txtDodatkowyZUS.Clear()
            txtDodatkowyZUS.Enabled = False

            txtDodatkowyPrzychod.Clear()
            txtDodatkowyPrzychod.Enabled = False

            ' The lump-sum setting only switches the cost radios here, because the age choice was
            ' fixed above.
            If chbRozliczenieRyczaltowe.Checked = True Then

                rdbMiejscowy.Enabled = False
                rdbZamiejscowy.Enabled = False
                rdbBrak.Enabled = False

                rdbMiejscowy.Checked = False
                rdbZamiejscowy.Checked = False
                rdbBrak.Checked = False

                txtKUPRzeczywiste.Clear()

            Else

                rdbMiejscowy.Enabled = True
                rdbZamiejscowy.Enabled = True
                rdbBrak.Enabled = True
                rdbMiejscowy.Checked = True
            End If

            chbCzlonekZarzaduOgolne.Checked = False
            chbCzlonekZarzaduOgolne.Enabled = False
            chbCzlonekZarzaduRyczalt.Checked = False
            chbCzlonekZarzaduRyczalt.Enabled = False
            chbKontraktMenedzerski.Checked = False
            chbKontraktMenedzerski.Enabled = False

            ' The student option is cleared and locked here, while the civil-law handler enables
            ' it.
            chbStudent.Checked = False
            chbStudent.Enabled = False
        Else
            ' When another contract type is picked, the extra boxes come back and the age choice
            ' resets to over 26, with under 26 available again.
            txtDodatkowyZUS.Enabled = True
            txtDodatkowyPrzychod.Enabled = True
            rdbPonad26.Checked = True
            rdbDo26.Enabled = True

        End If
        Wylicz()
    End Sub


    'CHB PPK CHECKED CHANGED
    Private Sub chbPPK_CheckedChanged(sender As Object, e As EventArgs) Handles chbPPK.CheckedChanged


        ' Ticking asks the question every time. Unticking only disables and unticks the voluntary
        ' PPK option and leaves intZnacznikPPK unchanged.
        If chbPPK.Checked = True Then
            chbPPKDobrowolne.Enabled = True

            'okienko dialogowe z pytaniem
            result = MessageBox.Show("Czy dopisać kwotę PPK finansowaną przez Podmiot Zatrudniający do przychodu podlegającego opodatkowaniu", "Składka PPK",
                                      MessageBoxButtons.YesNoCancel,
                                      MessageBoxIcon.Question,
                                      MessageBoxDefaultButton.Button2)

            ' Button2 (No) is the default. Only Yes copies the employer PPK label into txtPPK and
            ' sets intZnacznikPPK to 1, so lblPPKPracodawcy_TextChanged keeps mirroring later
            ' changes. No and Cancel both set the flag to 0 and leave txtPPK as it is. Assigning
            ' txtPPK.Text also raises txtPPK_TextChanged, so Wylicz runs before the call below.
            If result = Windows.Forms.DialogResult.Yes Then
                txtPPK.Clear()
                txtPPK.Text = lblPPKPracodawcy.Text
                intZnacznikPPK = 1
            Else
                intZnacznikPPK = 0
            End If

        Else
            chbPPKDobrowolne.Enabled = False
            chbPPKDobrowolne.Checked = False
        End If
        Wylicz()

    End Sub


    'NUMPPK VALUE CHANGED
    Private Sub numPPK_ValueChanged(sender As Object, e As EventArgs) Handles numPPKPracodawcy.ValueChanged, numPPKPracownika.ValueChanged
        ' The employer and employee PPK rate controls share this handler, so a change to either
        ' rate reaches Wylicz.
        Wylicz()
    End Sub


    'CHB CHOROBOWE CHEKED CHANGED
    Private Sub chbChorobowe_CheckedChanged(sender As Object, e As EventArgs) Handles chbChorobowe.CheckedChanged


        ' The limit note is emptied only when sickness is unticked. Ticking leaves the label as it
        ' is.
        If chbChorobowe.Checked = False Then
            lblOgraniczenieChorobowa.Text = ""
        End If
        Wylicz()
    End Sub


    'CHB ZDROWOTNE CHECKED CHANGED
    Private Sub chbZdrowotne_CheckedChanged(sender As Object, e As EventArgs) Handles chbZdrowotne.CheckedChanged

        Wylicz()
    End Sub


    'CHB EMERYTALNE RENTOWE CHECKED CHANGED
    Private Sub chbEmerytalneRentowe_CheckedChanged(sender As Object, e As EventArgs) Handles chbEmerytalneRentowe.CheckedChanged


        ' Once pension and disability are ticked, health is forced on and locked, sickness becomes
        ' optional, and both fund boxes are ticked and enabled.
        If chbEmerytalneRentowe.Checked = True Then
            chbZdrowotne.Checked = True
            chbZdrowotne.Enabled = False
            chbChorobowe.Enabled = True

            chbFunduszPracy.Enabled = True
            chbFunduszPracy.Checked = True
            chbFundGwarŚwiadPrac.Enabled = True
            chbFundGwarŚwiadPrac.Checked = True
            chbOgraniczenie.Enabled = True

        Else
            ' Unticking frees the health box for a manual choice. It also unticks and locks
            ' sickness, both funds and the limit option.
            chbZdrowotne.Enabled = True

            chbChorobowe.Checked = False
            chbChorobowe.Enabled = False

            chbFunduszPracy.Enabled = False
            chbFunduszPracy.Checked = False
            chbFundGwarŚwiadPrac.Enabled = False
            chbFundGwarŚwiadPrac.Checked = False

            ' Unticking chbOgraniczenie runs chbOgraniczenie_CheckedChanged, which clears the
            ' monthly limit fields and calls Wylicz itself. Wylicz then runs again at the end of
            ' this method.
            chbOgraniczenie.Checked = False
            chbOgraniczenie.Enabled = False

            KasujOpisy()

        End If
        Wylicz()


    End Sub


    'DODATKOWY PRZYCHOD CLICK
    Private Sub txtDodatkowyPrzychod_Click(sender As Object, e As EventArgs) Handles txtDodatkowyPrzychod.Click
        ' Clicking empties the box so the user can type a fresh value. Clear raises TextChanged,
        ' so Wylicz runs with the empty value until the user types or leaves the box.
        txtDodatkowyPrzychod.Clear()
        txtDodatkowyPrzychod.Focus()
    End Sub


    'WYNAGRODZNIE CHOROBOWE CLICK
    Private Sub txtWynagrodzenieChorobowe_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieChorobowe.Click
        ' This box has no TextChanged handler here, so clearing it does not call Wylicz.
        txtWynagrodzenieChorobowe.Clear()
        txtWynagrodzenieChorobowe.Focus()
    End Sub


    'PPK CLICK
    Private Sub txtPPK_Click(sender As Object, e As EventArgs) Handles txtPPK.Click
        txtPPK.Clear()
        txtPPK.Focus()
    End Sub


    'DODATKOWY ZUS CLICK
    Private Sub txtDodatkowyZUS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtDodatkowyZUS.Click
        txtDodatkowyZUS.Clear()
        txtDodatkowyZUS.Focus()
    End Sub

    'PPK DODATKOWY PRZYCHOD LEAVE
    Private Sub txtDodatkowyPrzychod_Leave(sender As Object, e As EventArgs) Handles txtDodatkowyPrzychod.Leave
        ' When the box is left empty, the Leave handlers put back "0,00", written with a comma
        ' decimal. Through TextChanged, this calls Wylicz again.
        If txtDodatkowyPrzychod.Text = "" Then
            txtDodatkowyPrzychod.Text = "0,00"
        End If
    End Sub


    'PPK LEAVE
    Private Sub txtPPK_Leave(sender As Object, e As EventArgs) Handles txtPPK.Leave
        If txtPPK.Text = "" Then
            txtPPK.Text = "0,00"
        End If
    End Sub


    'PPK DODATKOWY ZUS LEAVE
    Private Sub txtDodatkowyZUS_Leave(sender As Object, e As EventArgs) Handles txtDodatkowyZUS.Leave
        If txtDodatkowyZUS.Text = "" Then
            txtDodatkowyZUS.Text = "0,00"
        End If
    End Sub


    'DODATKOWY PRZYCHOD TEXT CHANGED
    Private Sub txtDodatkowyPrzychod_TextChanged(sender As Object, e As EventArgs) Handles txtDodatkowyPrzychod.TextChanged
        ' Each keystroke calls Wylicz, including the empty text left by the Click handler.
        Wylicz()
    End Sub


    'PPK TEXT CHANGED
    Private Sub txtPPK_TextChanged(sender As Object, e As EventArgs) Handles txtPPK.TextChanged
        Wylicz()
    End Sub

    'MIESIĄC CLICK
    Private Sub txtMiesiac_Click(sender As Object, e As EventArgs) Handles txtStyczeń.Click, txtLuty.Click, txtMarzec.Click, txtKwiecień.Click, txtMaj.Click, txtCzerwiec.Click, txtLipiec.Click, txtSierpień.Click, txtWrzesień.Click, txtPaździernik.Click, txtListopad.Click, txtPrzychódDrugiegoPracodawcy.Click, txtSumaWszystkichPracodawców.Click
        ' Every control wired to this handler is a TextBox, so the direct cast holds. Adding a
        ' control of another type to the Handles list would throw an InvalidCastException.
        ' Emptying a box here does not call Wylicz.
        Dim txtBox As TextBox = CType(sender, TextBox)

        txtBox.Text = ""

    End Sub


    'OGRANICZENIE STAWEK CHB CHECKED CHANGED
    Private Sub chbOgraniczenie_CheckedChanged(sender As Object, e As EventArgs) Handles chbOgraniczenie.CheckedChanged
        ' Only unticking does anything here. All monthly and multi-employer entries and both
        ' employment-count radios are cleared first, then PrzełącznikOgraniczenia and Wylicz run.
        ' Ticking changes nothing.
        If chbOgraniczenie.Checked = False Then
            txtStyczeń.Clear()
            txtLuty.Clear()
            txtMarzec.Clear()
            txtKwiecień.Clear()
            txtMaj.Clear()
            txtCzerwiec.Clear()
            txtLipiec.Clear()
            txtSierpień.Clear()
            txtWrzesień.Clear()
            txtPaździernik.Clear()
            txtListopad.Clear()
            txtSumaWszystkichPracodawców.Clear()
            txtPrzychódDrugiegoPracodawcy.Clear()
            rdbPracaJedna.Checked = False
            rdbPracaWielu.Checked = False

            PrzełącznikOgraniczenia()

            ' Wylicz is inside the branch, so ticking the box alone does not recalculate.
            Wylicz()
        End If
    End Sub


    'DODATKOWY ZUS TEXT CHANGED
    Private Sub txtDodatkowyZUS_TextChanged(sender As Object, e As EventArgs) Handles txtDodatkowyZUS.TextChanged
        ' Each edit of the extra ZUS-base amount calls Wylicz.
        Wylicz()

    End Sub


    'FEP CHB CHECKED CHANGED
    Private Sub chbFEP_CheckedChanged(sender As Object, e As EventArgs) Handles chbFEP.CheckedChanged
        Wylicz()

    End Sub


    'PICZUS CLICK
    Private Sub picZUS_Click(sender As Object, e As EventArgs) Handles picZUS.MouseUp
        ' This handler is wired to MouseUp despite its Click name, so releasing any mouse button
        ' over the picture shows the help text. The text explains how the extra ZUS-base amount is
        ' treated in the calculation.
        MsgBox("Objaśnienie:" & vbNewLine &
                "W polu można wprowadzić wartość dodatkowych składników pozapłacowych zwiększających podstawę naliczania składek ubezpieczeń społecznych i zdrowotnych." & vbNewLine &
                "Zalicza się tu przykładowo:" & vbNewLine &
                "- ponadlimitowe wypłaty w rozliczeniu podróży służbowych," & vbNewLine &
                "- zwrot kosztów użytkowania pojazdów prywatnych do celów służbowych ponad limity określane przepisami prawa," & vbNewLine &
                "- wartość nieodpłatnego świadczenia z tytułu wykorzystania samochodu służbowego do celów prywatnych pracownika," & vbNewLine &
                "- wartość przekazanych pracownikowi bonów towarowych traktowanych jako wypłaty rzeczowe," & vbNewLine &
                "- i inne." & vbNewLine & vbNewLine &
                 "UWAGA!" & vbNewLine &
                "1. Składniki te będą w programie stanowiły przychód zwiększający podstawę opodatkowania podatkiem dochodowym od osób fizycznych." & vbNewLine &
                "2. Składniki te  nie będą w programie doliczane do wartości kwoty do wypłaty." & vbNewLine &
                "3. Składniki te  zwiększją w programie wartość naliczania składek PPK." & vbNewLine &
                "4. Składniki te zwiększają w programie wartość podatku hipotetycznego przy wyliczaniu ewentualnego ograniczania składki ubezpieczenia zdrowotnego dla osób do 26 roku życia.")
    End Sub


    'DODATKOWY PRZYCHOD CLICK
    Private Sub picDodatkowyPrzychod_Click(sender As Object, e As EventArgs) Handles picDodatkowyPrzychod.MouseUp
        ' The same MouseUp wiring shows help for the extra taxable income box, which has no social
        ' or health contributions.
        MsgBox("Objaśnienie:" & vbNewLine &
                "W polu można wprowadzić wartość dodatkowych składników pozapłacowych zwiększających podstawę opodatkowania (poza wartością PPK finansowaną przez Podmiot Zatrudniający - na co przewidzianą osobne pole)." & vbNewLine &
                "Zalicza się tu przykładowo:" & vbNewLine &
                "- zasiłki chorobowe," & vbNewLine &
                "- i inne." & vbNewLine & vbNewLine &
                "UWAGA!" & vbNewLine &
                "1. Składniki te będą w programie stanowiły przychód zwiększający podstawę opodatkowania podatkiem dochodowym od osób fizycznych - również dla osób do 26 roku życia." & vbNewLine &
                "2. Składniki te  nie będą w programie doliczane do wartości kwoty do wypłaty." & vbNewLine &
                "3. Składniki te nie podlegają w programie oskładkowaniu ubezpieczeniom społecznym i zdrowotnym." & vbNewLine &
                "4. Składniki te nie zwiększają w programie wartości podatku hipotetycznego przy wyliczaniu ewentualnego ograniczania składki ubezpieczenia zdrowotnego dla osób do 26 roku życia.")
    End Sub


    'PPK CLICK
    Private Sub picPPK_Click(sender As Object, e As EventArgs) Handles picPPK.MouseUp
        ' This help text states that the PPK box takes only the employer-funded contribution.
        MsgBox("Objaśnienie:" & vbNewLine &
                "W polu można wprowadzić wyłącznie wartość składki PPK finansowaną przez Podmiot Zatrudniający." & vbNewLine &
                "Zalicza się składki PPK finansowane przez Podmiot Zatrudnijający, które podlegają opodatkowaniu podatkiem dochodowym od osób fizycznych przekazane na rzecz Podmiotu Zarządzającego w danym miesiącu a naliczane od przychodu za poprzedni miesiąc." & vbNewLine & vbNewLine &
                "UWAGA!" & vbNewLine &
                "1. Składniki te będą w programie stanowiły przychód zwiększający podstawę opodatkowania podatkiem dochodowym od osób fizycznych." & vbNewLine &
                "2. Składniki te  nie będą w programie doliczane do wartości kwoty do wypłaty." & vbNewLine &
                "3. Składniki te  korzystają w programie ze zwolnienia z opodatkowania podatkiem dochodowym od soób fizycznych dla osób, które nie ukończyły 26 roku życia." & vbNewLine &
                "4. Składniki te zwiększają w programie wartość podatku hipotetycznego przy wyliczaniu ewentualnego ograniczania składki ubezpieczenia zdrowotnego dla osób, które nie ukończyły 26 roku życia.")
    End Sub


    'CHOROBOWE CLICK
    Private Sub picChorobowe_Click(sender As Object, e As EventArgs) Handles picChorobowe.MouseUp
        ' This help text states that sick pay has no social contributions but counts toward the
        ' health and tax bases.
        MsgBox("Objaśnienie:" & vbNewLine &
                "W polu można wprowadzić wartość wynagrodzenia chorobowego. Składnik ten nie podlega oskładkowaniu w ramach ubezpieczenia społecznego, jednak jest przyjmowany do podstawy ubezpieczenia zdrowotnego oraz podstawy opodatkowania.")

    End Sub


    'PPK PRACODAWCY TEXT CHANGED
    Private Sub lblPPKPracodawcy_TextChanged(sender As Object, e As EventArgs) Handles lblPPKPracodawcy.TextChanged
        ' This keeps txtPPK in step with the employer PPK label, but only after the user answered
        ' Yes in chbPPK_CheckedChanged. Clear and then the assignment can each raise
        ' txtPPK_TextChanged, so Wylicz may run twice.
        If intZnacznikPPK = 1 Then
            txtPPK.Clear()
            txtPPK.Text = lblPPKPracodawcy.Text
        End If

    End Sub


    'ROZLICZENIE RYCZAŁTOWE CHECKED CHANGED
    Private Sub chbRozliczenieRyczaltowe_CheckedChanged(sender As Object, e As EventArgs) Handles chbRozliczenieRyczaltowe.CheckedChanged

        ' Ticking forces over 26, locks the age and cost radios and leaves no cost option
        ' selected. Unticking unlocks them and preselects the first cost option.
        If chbRozliczenieRyczaltowe.Checked = True Then
            rdbPonad26.Checked = True
            rdbDo26.Enabled = False

            rdbMiejscowy.Enabled = False
            rdbZamiejscowy.Enabled = False
            rdbBrak.Enabled = False

            rdbMiejscowy.Checked = False
            rdbZamiejscowy.Checked = False
            rdbBrak.Checked = False

            txtKUPRzeczywiste.Clear()
        Else

            rdbDo26.Enabled = True
            rdbMiejscowy.Enabled = True
            rdbZamiejscowy.Enabled = True
            rdbBrak.Enabled = True
            rdbMiejscowy.Checked = True

        End If

        Wylicz()

    End Sub


    'MINIMUM CLICK
    Private Sub btnMinimum_Click(sender As Object, e As EventArgs) Handles btnMinimum.Click
        ' TryParse leaves intRok at 0 when the combo text is not a number. Only 2020 and 2021 have
        ' a minimum here, so for any other year dblBrutto keeps its previous value, and that value
        ' is written back.
        Int32.TryParse(cmbRok.Text, intRok)

        Select Case intRok
            Case 2020
                dblBrutto = 2600
            Case 2021
                dblBrutto = 2800
        End Select

        ' The "n2" format gives two decimal places and the current culture's separators, so 2800
        ' is shown with a thousands separator and ",00" or ".00".
        txtBrutto.Text = Format(dblBrutto, "n2")
    End Sub


    'SYMULACJA ROZLICZEŃ
    Private Sub rdbOkres_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPełnyRok.CheckedChanged, rdbMiesiące.CheckedChanged


        ' Both radios share this handler, so one switch raises it twice: once for the radio losing
        ' the check and once for the radio gaining it. Full year sets the range to the first and
        ' twelfth entries and locks both combos. Month mode unlocks the combos and resets them to
        ' the same range.
        If rdbPełnyRok.Checked = True Then
            cmbOd.Enabled = False
            ' Changing SelectedIndex raises cmbOd_Do_SelectedIndexChanged, which also calls
            ' Symulacja. Assigning the index the combo already has raises nothing.
            cmbOd.SelectedIndex = 0

            cmbDo.Enabled = False
            cmbDo.SelectedIndex = 11
        Else
            cmbOd.Enabled = True
            cmbOd.SelectedIndex = 0
            cmbOd.Refresh()

            cmbDo.Enabled = True
            cmbDo.SelectedIndex = 11
            cmbDo.Refresh()

        End If

        Symulacja()

    End Sub

    'OSOBOWO/ROK OD/DO COMBO SELECTED INDEX
    Private Sub cmbOd_Do_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOd.SelectedIndexChanged, cmbDo.SelectedIndexChanged

        ' This keeps the end month no earlier than the start. For example, a start index of 5 and
        ' an end index of 3 moves the end to 5. That assignment re-enters this handler, which now
        ' finds the order valid and runs Symulacja, and then this call runs it again.
        If cmbOd.SelectedIndex > cmbDo.SelectedIndex Then
            cmbDo.SelectedIndex = cmbOd.SelectedIndex
            cmbDo.Refresh()
        End If

        Symulacja()

    End Sub

    'SYMULACJA 
    Function Symulacja()

        'ZMIENNE SYMULACJI
        Dim intOdCmb As Integer
        Dim intDoCmb As Integer

        ' SelectedIndex is zero-based, while the table controls are named by month numbers 1 to
        ' 12, so 1 is added. For example, indexes 2 and 4 give months 3 to 5.
        intOdCmb = cmbOd.SelectedIndex + 1
        intDoCmb = cmbDo.SelectedIndex + 1

        ' A range starting in month 1 has no earlier months to clear.
        If intOdCmb = 1 Then

        Else
            Dim y As Integer

            ' Months before the range get "0,00" in all six columns. Controls.Find searches nested
            ' containers, takes the first match and skips names that are not found.
            For y = 1 To intOdCmb - 1
                Dim myControlsB As Control() = Me.Controls.Find("txtB" & y, True)
                If myControlsB.Length > 0 Then
                    myControlsB(0).Text = "0,00"
                End If
            Next

            For y = 1 To intOdCmb - 1
                Dim myControlsS As Control() = Me.Controls.Find("txtS" & y, True)
                If myControlsS.Length > 0 Then
                    myControlsS(0).Text = "0,00"
                End If
            Next

            For y = 1 To intOdCmb - 1
                Dim myControlsZ As Control() = Me.Controls.Find("txtZ" & y, True)
                If myControlsZ.Length > 0 Then
                    myControlsZ(0).Text = "0,00"
                End If
            Next

            For y = 1 To intOdCmb - 1
                Dim myControlsPIT As Control() = Me.Controls.Find("txtPIT" & y, True)
                If myControlsPIT.Length > 0 Then
                    myControlsPIT(0).Text = "0,00"
                End If
            Next

            For y = 1 To intOdCmb - 1
                Dim myControlsN As Control() = Me.Controls.Find("txtN" & y, True)
                If myControlsN.Length > 0 Then
                    myControlsN(0).Text = "0,00"
                End If
            Next

            For y = 1 To intOdCmb - 1
                Dim myControlsNarzut As Control() = Me.Controls.Find("txtNarzut" & y, True)
                If myControlsNarzut.Length > 0 Then
                    myControlsNarzut(0).Text = "0,00"
                End If
            Next

        End If

        ' Months after the range are zeroed the same way. A range ending in month 12 leaves none.
        If intDoCmb = 12 Then

        Else
            Dim y As Integer

            For y = intDoCmb + 1 To 12
                Dim myControlsB As Control() = Me.Controls.Find("txtB" & y, True)
                If myControlsB.Length > 0 Then
                    myControlsB(0).Text = "0,00"
                End If
            Next

            For y = intDoCmb + 1 To 12
                Dim myControlsS As Control() = Me.Controls.Find("txtS" & y, True)
                If myControlsS.Length > 0 Then
                    myControlsS(0).Text = "0,00"
                End If
            Next

            For y = intDoCmb + 1 To 12
                Dim myControlsZ As Control() = Me.Controls.Find("txtZ" & y, True)
                If myControlsZ.Length > 0 Then
                    myControlsZ(0).Text = "0,00"
                End If
            Next

            For y = intDoCmb + 1 To 12
                Dim myControlsPIT As Control() = Me.Controls.Find("txtPIT" & y, True)
                If myControlsPIT.Length > 0 Then
                    myControlsPIT(0).Text = "0,00"
                End If
            Next

            For y = intDoCmb + 1 To 12
                Dim myControlsN As Control() = Me.Controls.Find("txtN" & y, True)
                If myControlsN.Length > 0 Then
                    myControlsN(0).Text = "0,00"
                End If
            Next

            For y = intDoCmb + 1 To 12
                Dim myControlsNarzut As Control() = Me.Controls.Find("txtNarzut" & y, True)
                If myControlsNarzut.Length > 0 Then
                    myControlsNarzut(0).Text = "0,00"
                End If
            Next
        End If


        'WSTAWIANIE DO KONTROLEK
        Dim x As Integer

        ' Every month in the range gets the same values, because they come from the same form
        ' fields and not from a separate per-month calculation.
        For x = intOdCmb To intDoCmb
            Dim myControlsB As Control() = Me.Controls.Find("txtB" & x, True)
            If myControlsB.Length > 0 Then

                Dim dblSkładnikB As Double

                ' Brutto for the table includes sick pay and is rounded to 2 places like the other
                ' columns. For example, 4,999.50 plus 0 shows as 4,999.50.
                dblSkładnikB = Math.Round(dblBrutto + dblWynagrodzenieChorobowe, 2, MidpointRounding.AwayFromZero)

                myControlsB(0).Text = Format(dblSkładnikB, "n2")
            End If
        Next

        Dim dblZUSSuma As Double
        ' The employee social contribution column is the sum of the pension, disability and
        ' sickness parts, rounded half away from zero. For example, 488.00 + 75.00 + 122.50 gives
        ' 685.50.
        dblZUSSuma = Math.Round(dblUbezpieczenieEmerytalne + dblUbezpieczenieRentowe + dblUbezpieczenieChorobowe, 2, MidpointRounding.AwayFromZero)

        For x = intOdCmb To intDoCmb
            Dim myControlsS As Control() = Me.Controls.Find("txtS" & x, True)
            If myControlsS.Length > 0 Then
                myControlsS(0).Text = Format(dblZUSSuma, "n2")

            End If
        Next

        For x = intOdCmb To intDoCmb
            Dim myControlsZ As Control() = Me.Controls.Find("txtZ" & x, True)
            If myControlsZ.Length > 0 Then
                ' Health, PIT and netto are written through Format without a separate Math.Round,
                ' so only the displayed text is rounded to two places.
                myControlsZ(0).Text = Format(dblUbezpieczenieZdrowotne, "n2")
            End If
        Next

        For x = intOdCmb To intDoCmb
            Dim myControlsPIT As Control() = Me.Controls.Find("txtPIT" & x, True)
            If myControlsPIT.Length > 0 Then
                myControlsPIT(0).Text = Format(dblPDOFDoZaplaty, "n2")
            End If
        Next

        For x = intOdCmb To intDoCmb
            Dim myControlsN As Control() = Me.Controls.Find("txtN" & x, True)
            If myControlsN.Length > 0 Then
                myControlsN(0).Text = Format(dblNetto, "n2")

            End If
        Next

        Dim dblNarzut As Double
        ' The employer surcharge adds employer pension, employer disability, accident, both funds,
        ' FEP and employer PPK. Each month in the range shows this same amount.
        dblNarzut = Math.Round(dblUbezpieczenieEmerytalnePr + dblUbezpieczenieRentowePr + dblUbezpieczenieWypadkowe + dblFunduszPracy + dblFGSP + dblFEP + dblPPKPracodawcy, 2, MidpointRounding.AwayFromZero)

        For x = intOdCmb To intDoCmb
            Dim myControlsNarzut As Control() = Me.Controls.Find("txtNarzut" & x, True)
            If myControlsNarzut.Length > 0 Then
                myControlsNarzut(0).Text = Format(dblNarzut, "n2")
            End If
        Next

        '-----------------------------------------
        'WYLICZANIE WARTOŚCI W TABELI
        Dim dblSumaBruttoPom As Double
        Dim dblSumaB As Double

        dblSumaBruttoPom = 0
        dblSumaB = 0


        ' The totals are built from the text in the cells, not from the fields, so they match what
        ' is on screen. Double.TryParse reads that text with the current culture, the same one
        ' Format used to write it.
        For x = 1 To 12
            Dim myControlsB As Control() = Me.Controls.Find("txtB" & x, True)
            If myControlsB.Length > 0 Then
                Double.TryParse(myControlsB(0).Text, dblSumaBruttoPom)
                dblSumaBruttoPom = Math.Round(dblSumaBruttoPom, 2, MidpointRounding.AwayFromZero)
            End If
            ' The running sum is rounded to two places at each step. For example, three months of
            ' 5,000.00 plus nine zeroed months total 15,000.00.
            dblSumaB = Math.Round(dblSumaB + dblSumaBruttoPom, 2, MidpointRounding.AwayFromZero)

        Next x

        Dim dblSumaSkladkiZUSPom As Double
        Dim dblSumaSkladkiZUS As Double

        dblSumaSkladkiZUSPom = 0
        dblSumaSkladkiZUS = 0

        For x = 1 To 12
            Dim myControlsS As Control() = Me.Controls.Find("txtS" & x, True)
            If myControlsS.Length > 0 Then
                Double.TryParse(myControlsS(0).Text, dblSumaSkladkiZUSPom)
                dblSumaSkladkiZUSPom = Math.Round(dblSumaSkladkiZUSPom, 2, MidpointRounding.AwayFromZero)
            End If
            ' The contribution column is summed the same way, so three months of 685.50 give
            ' 2,056.50.
            dblSumaSkladkiZUS = Math.Round(dblSumaSkladkiZUS + dblSumaSkladkiZUSPom, 2, MidpointRounding.AwayFromZero)

        Next x


        Dim dblSumaZUSZdPom As Double
        Dim dblSumaZUSZd As Double

        dblSumaZUSZdPom = 0
        dblSumaZUSZd = 0

        For x = 1 To 12
            Dim myControlsZ As Control() = Me.Controls.Find("txtZ" & x, True)
            If myControlsZ.Length > 0 Then
                Double.TryParse(myControlsZ(0).Text, dblSumaZUSZdPom)
                dblSumaZUSZdPom = Math.Round(dblSumaZUSZdPom, 2, MidpointRounding.AwayFromZero)
            End If
            ' Health, PIT, netto and surcharge below use the same read-round-add loop over all
            ' twelve months.
            dblSumaZUSZd = Math.Round(dblSumaZUSZd + dblSumaZUSZdPom, 2, MidpointRounding.AwayFromZero)

        Next x


        Dim dblSumaPIT_Pom As Double
        Dim dblSumaPIT As Double

        dblSumaPIT_Pom = 0
        dblSumaPIT = 0

        For x = 1 To 12
            Dim myControlsPIT As Control() = Me.Controls.Find("txtPIT" & x, True)
            If myControlsPIT.Length > 0 Then
                Double.TryParse(myControlsPIT(0).Text, dblSumaPIT_Pom)
                dblSumaPIT_Pom = Math.Round(dblSumaPIT_Pom, 2, MidpointRounding.AwayFromZero)
            End If
            dblSumaPIT = Math.Round(dblSumaPIT + dblSumaPIT_Pom, 2, MidpointRounding.AwayFromZero)
        Next x

        Dim dblSumaNettoPom As Double
        Dim dblSumaNetto As Double

        dblSumaNettoPom = 0
        dblSumaNetto = 0

        For x = 1 To 12
            Dim myControlsN As Control() = Me.Controls.Find("txtN" & x, True)
            If myControlsN.Length > 0 Then
                Double.TryParse(myControlsN(0).Text, dblSumaNettoPom)
                dblSumaNettoPom = Math.Round(dblSumaNettoPom, 2, MidpointRounding.AwayFromZero)
            End If
            dblSumaNetto = Math.Round(dblSumaNetto + dblSumaNettoPom, 2, MidpointRounding.AwayFromZero)

        Next x

        Dim dblSumaNarzutPom As Double
        Dim dblSumaNarzut As Double

        dblSumaNarzutPom = 0
        dblSumaNarzut = 0

        For x = 1 To 12
            Dim myControlsNarzut As Control() = Me.Controls.Find("txtNarzut" & x, True)
            If myControlsNarzut.Length > 0 Then
                Double.TryParse(myControlsNarzut(0).Text, dblSumaNarzutPom)
                dblSumaNarzutPom = Math.Round(dblSumaNarzutPom, 2, MidpointRounding.AwayFromZero)
            End If
            dblSumaNarzut = Math.Round(dblSumaNarzut + dblSumaNarzutPom, 2, MidpointRounding.AwayFromZero)

        Next x

        'PRZYPISYWANIE WARTOŚCI DO TEXTBOXOW W TABELI
        txtBruttoRazem.Text = Format(dblSumaB, "n2")
        ' Each total box shows its column sum in the same "n2" format as the cells.
        txtSRazem.Text = Format(dblSumaSkladkiZUS, "n2")
        txtZRazem.Text = Format(dblSumaZUSZd, "n2")
        txtPITRazem.Text = Format(dblSumaPIT, "n2")
        txtNettoRazem.Text = Format(dblSumaNetto, "n2")
        txtNarzutRazem.Text = Format(dblSumaNarzut, "n2")


        'ŁĄCZNE KOSZTY PRACODAWCY
        Dim dblKosztyPracodawcy As Double
        dblKosztyPracodawcy = 0

        ' Total employer cost is the gross total plus the surcharge total. For example, three
        ' months of 5,000.00 gross and 1,000.00 surcharge give 15,000.00 + 3,000.00 = 18,000.00.
        dblKosztyPracodawcy = Math.Round(dblSumaB + dblSumaNarzut, 2, MidpointRounding.AwayFromZero)

        txtRazemKosztyPracodawcy.Text = Format(dblKosztyPracodawcy, "n2")

    End Function


End Class
