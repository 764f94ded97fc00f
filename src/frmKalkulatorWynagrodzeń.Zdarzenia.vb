' Event handlers for a payroll calculator form. Almost every change to a control first brings the
' dependent controls into a consistent state and then calls Wylicz to recompute from the
' form-level fields, such as dblBrutto, dblWynagrodzenieChorobowe and dblNetto, which these
' handlers share. The simulation tab and the caps tab are taken out of tabTab or put back
' according to chbOgraniczenie and whether gross plus sick pay is above 9000. The net-to-gross
' button finds a gross amount by stepping dblBrutto and calling Wylicz again after each step. A
' shared KeyPress filter limits the amount fields to one decimal separator and at most two decimal
' places.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties the four "Ograniczone" warning labels. WpiszOpisy below fills the same four labels,
    ''' so the pair switches the warning on and off together.
    ''' </summary>
    Public Function KasujOpisy()
        lblOgraniczoneEmerytRent.Text = ""
        lblOgraniczoneEmerytRent1.Text = ""
        lblOgraniczone2.Text = ""
        lblOgraniczone3.Text = ""
    End Function
    Public Function WpiszOpisy()
        lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
        lblOgraniczoneEmerytRent1.Text = "! Ograniczone !"
        lblOgraniczone2.Text = "! Ograniczone !"
        lblOgraniczone3.Text = "! Ograniczone !"
    End Function

    ''' <summary>
    ''' Handles three radio buttons. Only for the two contract types tested here does the choice
    ''' decide whether real costs may be typed into txtKUPRzeczywiste; for other contract types the
    ''' box is left untouched.
    ''' </summary>
    Private Sub rdbMiejscowy_CheckedChanged(sender As Object, e As EventArgs) Handles rdbMiejscowy.CheckedChanged, rdbBrak.CheckedChanged, rdbZamiejscowy.CheckedChanged

        If (rdbCywilnoprawna.Checked Or rdbODzielo.Checked) Then
            If rdbBrak.Checked Then
                txtKUPRzeczywiste.Enabled = True
                ' Setting this text raises txtKUPRzeczywiste_TextChanged. The prompt is not
                ' numeric, so dblKwotaKUP becomes 0 there and Wylicz runs once before the call
                ' below.
                txtKUPRzeczywiste.Text = "wprowadź..."
            Else
                txtKUPRzeczywiste.Enabled = False
                txtKUPRzeczywiste.Text = ""
            End If
        End If


        Wylicz()
    End Sub
    ''' <summary>
    ''' Clicking the gross box wipes it so a fresh amount can be typed. Clear raises
    ''' txtBrutto_TextChanged, which already runs Wylicz, so the call here recomputes a second time.
    ''' </summary>
    Private Sub txtBrutto_Click(sender As Object, e As EventArgs) Handles txtBrutto.Click
        txtBrutto.Clear()
        lblZdrowotneOdliczane.Text = Nothing
        lblZdrowotneOdliczOgraniczone.Text = Nothing
        lblPodatekOgraniczony.Text = Nothing
        Wylicz()
    End Sub
    Private Sub txtWynagrodzenieChorobowe_Click_Wylicz(sender As Object, e As EventArgs) Handles txtWynagrodzenieChorobowe.Click
        txtWynagrodzenieChorobowe.Clear()
        ' With a non-zero gross the three deduction labels keep their text. They are blanked only
        ' when there is no gross at all.
        If dblBrutto = 0 Then
            lblZdrowotneOdliczane.Text = Nothing
            lblZdrowotneOdliczOgraniczone.Text = Nothing
            lblPodatekOgraniczony.Text = Nothing
        End If

        Wylicz()
    End Sub
    ''' <summary>
    ''' IsNumeric is False for empty text as well, so a blank or invalid box is set to zero
    ''' formatted with the current culture's separator, for example "0,00". Writing the text raises
    ''' TextChanged, which runs Wylicz before the call here.
    ''' </summary>
    Private Sub txtBrutto_Leave(sender As Object, e As EventArgs) Handles txtBrutto.Leave
        If IsNumeric(Me.txtBrutto.Text) = False Then

            dblBrutto = 0
            txtBrutto.Text = Format(dblBrutto, "n2")
        End If
        Wylicz()
    End Sub
    Private Sub txtWynagrodzenieChorobowe_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzenieChorobowe.Leave
        If IsNumeric(Me.txtWynagrodzenieChorobowe.Text) = False Then

            dblWynagrodzenieChorobowe = 0
            txtWynagrodzenieChorobowe.Text = Format(dblWynagrodzenieChorobowe, "n2")
        End If
        If txtWynagrodzenieChorobowe.Text = "" Then
            txtWynagrodzenieChorobowe.Text = "0,00"
            dblWynagrodzenieChorobowe = 0
        End If
        Wylicz()

    End Sub
    ''' <summary>
    ''' Wylicz runs first so that the 9000 test reads dblBrutto and dblWynagrodzenieChorobowe as
    ''' they stand after the recalculation.
    ''' </summary>
    Private Sub txtBrutto_TextChanged(sender As Object, e As EventArgs) Handles txtBrutto.TextChanged

        Wylicz()
        ' Example: gross 8000 and sick pay 1500 give 9500, so the simulation tab is removed. At
        ' 9000 or less the tab is added back only while chbOgraniczenie is unchecked, because with
        ' the caps option on the caps tab takes its place.
        If dblBrutto + dblWynagrodzenieChorobowe > 9000 Then
            If tabTab.Controls.Contains(tabSymulacja) Then
                tabTab.Controls.Remove(tabSymulacja)
            End If

        Else
            If chbOgraniczenie.Checked = True Then

            Else
                If tabTab.Controls.Contains(tabSymulacja) Then
                    ' Leaving when the tab is already present keeps it from being added to tabTab
                    ' a second time.
                    Exit Sub
                Else
                    tabTab.Controls.Add(tabSymulacja)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same tab rule as for the gross box, so changing either of the two amounts gives the same
    ''' tab layout.
    ''' </summary>
    Private Sub txtWynagrodzenieChorobowe_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzenieChorobowe.TextChanged
        Wylicz()

        If dblBrutto + dblWynagrodzenieChorobowe > 9000 Then
            If tabTab.Controls.Contains(tabSymulacja) Then
                tabTab.Controls.Remove(tabSymulacja)
            End If

        Else
            If chbOgraniczenie.Checked = True Then

            Else
                If tabTab.Controls.Contains(tabSymulacja) Then
                    Exit Sub
                Else
                    tabTab.Controls.Add(tabSymulacja)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses Click rather than CheckedChanged, so only user clicks recompute here. Setting Checked
    ''' from code, as rdbStawka32_CheckedChanged does for chbKwotaZmniejszająca, does not reach this
    ''' handler.
    ''' </summary>
    Private Sub Różne_Click(sender As Object, e As EventArgs) Handles chbKwotaZmniejszająca.Click,
                                                                       rdbStawka32.Click,
                                                                       rdbStawka17.Click
        Wylicz()
    End Sub

    ''' <summary>
    ''' Runs once for each of the two buttons whose state changes, so one switch runs the body
    ''' twice. The body reads only the current Checked states, so both runs give the same result.
    ''' </summary>
    Private Sub rdbDo26_rdbPonad26_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDo26.CheckedChanged,
                                                                                            rdbPonad26.CheckedChanged

        If rdbDo26.Checked = True And chbPrzekroczenieLimitu.Checked = False Then

            ' Income above dblPrógSkali counts gross, sick pay, the extra PPK income and the extra
            ' ZUS amount, rounded to grosz. Example: 9000 + 0 + 100 + 0 − 8500 gives 600, which is
            ' stored. A total at or below the threshold stores 0. In both cases the limit checkbox
            ' becomes available.
            If Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero) > 0 Then

                dblDochodPoPrzekroczeniu = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero)
                chbPrzekroczenieLimitu.Enabled = True

            Else

                dblDochodPoPrzekroczeniu = 0
                chbPrzekroczenieLimitu.Enabled = True

            End If
        Else

        End If

        If rdbDo26.Checked = True And chbPrzekroczenieLimitu.Checked = True Then

        End If

        ' Choosing the over-26 option unchecks and locks the limit checkbox and clears both
        ' amounts. Unchecking raises chbPrzekroczenieLimitu_CheckedChanged, which clears them
        ' again, empties the field on frmNadwyzkaPrzychodu and runs Wylicz.
        If rdbDo26.Checked = False Then

            chbPrzekroczenieLimitu.Checked = False
            chbPrzekroczenieLimitu.Enabled = False
            dblDotychczasowyPrzychod = 0
            dblDochodPoPrzekroczeniu = 0

        End If

        ' The under-26 option fixes the tax rate at 17 and locks out 32. Other choices unlock 32
        ' again but leave the selected rate as it is.
        If rdbDo26.Checked = True Then

            rdbStawka17.Checked = True
            rdbStawka32.Enabled = False

        Else

            rdbStawka32.Enabled = True

        End If

        Wylicz()
    End Sub
    ''' <summary>
    ''' Asks for a net amount and searches for the gross that produces it. Each step writes the new
    ''' gross to the box and recomputes, and stops when the net left by Wylicz is within 0.001 of
    ''' the request. The first Wylicz runs on the cleared gross box.
    ''' </summary>
    Private Sub btnNettoToBrutto_Click(sender As Object, e As EventArgs) Handles btnNettoToBrutto.Click

        txtBrutto.Clear()

        Dim i As Integer = 0
        Dim intPonowienie As Integer = 0
        ' InputBox returns an empty string both for an empty entry and for Cancel, so both paths
        ' recompute with zero gross.
        strKwotaNetto = InputBox("Podaj kwotę wynagrodzenia netto:", "Wynagrodzenie netto")

        If strKwotaNetto = "" Then
            dblBrutto = 0
            Wylicz()

        Else
            If IsNumeric(strKwotaNetto) = False Then
                MsgBox("Podana wartość jest nieprawidłowa. Należy podać wartość liczbową!")
                dblBrutto = 0
                Wylicz()

            Else

                Double.TryParse(strKwotaNetto, dblNetto)
                ' Rounding to grosz keeps the target on the same 0.01 grid as the smallest gross
                ' step.
                dblNetto = Math.Round(dblNetto, 2, MidpointRounding.AwayFromZero)

                ' Negative amounts are refused with a message, zero gross is recomputed and focus
                ' goes back to the gross box. The same happens for amounts above 250000; exactly
                ' 250000 is still accepted.
                If dblNetto < 0 Then
                    MsgBox("Wynagrodzenie netto musi być liczbą większą od 0!")
                    dblNetto = 0
                    dblBrutto = 0
                    txtBrutto.Select()
                    Wylicz()
                Else
                    If dblNetto > 250000 Then
                        MsgBox("Uwaga! Kwota wynagrodzenia netto musi być nie większa niż 250.000,00 zł.")
                        dblNetto = 0
                        dblBrutto = 0
                        txtBrutto.Select()
                        Wylicz()

                    Else
                        ' The requested amount is kept in KwotaOczekiwana. Nothing in the loop
                        ' body assigns it or dblNetto, so the loop ends through the values that
                        ' Wylicz() leaves behind or after a second round of 200 steps.
                        KwotaOczekiwana = dblNetto
                        Wylicz()

                        ' The tolerance of 0.001 is below the smallest step of 0.01, so the loop
                        ' stops on a match to the grosz or after the second round.
                        Do Until KwotaOczekiwana > dblNetto - 0.001 And KwotaOczekiwana < dblNetto + 0.001

                            ' The step size follows the gap between the requested and the computed
                            ' net: more than 10000 moves gross by 10000, then 1000, 100, 10 and 1,
                            ' and anything smaller by 0.01. Example: a gap of 5000 adds 1000, a
                            ' gap of 40 adds 10 and a gap of 0.50 adds 0.01.
                            If i < 200 Then

                                If KwotaOczekiwana > dblNetto Then
                                    If KwotaOczekiwana - dblNetto > 10000 Then
                                        ' Under implicit conversion the sum is turned into text
                                        ' and parsed back into dblBrutto, so in effect gross grows
                                        ' by the step. Writing the box then raises
                                        ' txtBrutto_TextChanged, which runs Wylicz and updates the
                                        ' simulation tab.
                                        Double.TryParse(dblBrutto + 10000, dblBrutto)
                                        txtBrutto.Text = dblBrutto.ToString("n2")
                                    Else
                                        If KwotaOczekiwana - dblNetto > 1000 Then
                                            Double.TryParse(dblBrutto + 1000, dblBrutto)
                                            txtBrutto.Text = dblBrutto.ToString("n2")
                                        Else
                                            If KwotaOczekiwana - dblNetto > 100 Then
                                                Double.TryParse(dblBrutto + 100, dblBrutto)
                                                txtBrutto.Text = dblBrutto.ToString("n2")
                                            Else
                                                If KwotaOczekiwana - dblNetto > 10 Then
                                                    Double.TryParse(dblBrutto + 10, dblBrutto)
                                                    txtBrutto.Text = dblBrutto.ToString("n2")

                                                Else
                                                    If KwotaOczekiwana - dblNetto > 1 Then
                                                        Double.TryParse(dblBrutto + 1, dblBrutto)
                                                        txtBrutto.Text = dblBrutto.ToString("n2")
                                                    Else
                                                        Double.TryParse(dblBrutto + 0.01, dblBrutto)
                                                        txtBrutto.Text = dblBrutto.ToString("n2")
                                                    End If
                                                End If

                                            End If
                                        End If
                                    End If
                                    ' Jumping over the decreasing branch makes each pass move
                                    ' gross in one direction only, followed by one recalculation.
                                    GoTo nowepetla

                                End If

                                ' Reached when the computed net exceeds the request by more than
                                ' the tolerance, so gross is lowered with the same step ladder.
                                If dblNetto - KwotaOczekiwana > 10000 Then
                                    Double.TryParse(dblBrutto - 10000, dblBrutto)
                                    txtBrutto.Text = dblBrutto.ToString("n2")
                                Else
                                    If dblNetto - KwotaOczekiwana > 1000 Then
                                        Double.TryParse(dblBrutto - 1000, dblBrutto)
                                        txtBrutto.Text = dblBrutto.ToString("n2")
                                    Else
                                        If dblNetto - KwotaOczekiwana > 100 Then
                                            Double.TryParse(dblBrutto - 100, dblBrutto)
                                            txtBrutto.Text = dblBrutto.ToString("n2")
                                        Else
                                            If dblNetto - KwotaOczekiwana > 10 Then
                                                Double.TryParse(dblBrutto - 10, dblBrutto)
                                                txtBrutto.Text = dblBrutto.ToString("n2")
                                            Else
                                                If dblNetto - KwotaOczekiwana > 1 Then
                                                    Double.TryParse(dblBrutto - 1, dblBrutto)
                                                    txtBrutto.Text = dblBrutto.ToString("n2")
                                                Else
                                                    Double.TryParse(dblBrutto - 0.01, dblBrutto)
                                                    txtBrutto.Text = dblBrutto.ToString("n2")
                                                End If
                                            End If

                                        End If
                                    End If
                                End If

nowepetla:
                                ' Recomputes for the new gross so that the loop condition compares
                                ' against the net for this step.
                                Wylicz()
                                i += 1

                            Else

                                ' After 200 steps without a match, gross is raised by 10 without
                                ' recalculating and the counter restarts, so the search comes back
                                ' to the amount from above. If that round ends without a match as
                                ' well, no gross nearby gives the net to the grosz and the search
                                ' stops at the gross reached.
                                If intPonowienie = 1 Then Exit Do
                                intPonowienie = 1
                                Double.TryParse(dblBrutto + 10, dblBrutto)

                                i = 0
                            End If

                        Loop

                        ' Writing the final gross raises TextChanged once more, so the results
                        ' shown match the gross where the search stopped, including the gross
                        ' raised by 10 in the second round.
                        txtBrutto.Text = dblBrutto.ToString("n2")

                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' End stops the whole program at once, without running the forms' closing events.
    ''' </summary>
    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click
        End
    End Sub

    ''' <summary>
    ''' Wylicz runs after the caps checkbox may have been cleared, so the new result already leaves
    ''' out the caps.
    ''' </summary>
    Private Sub chbEmerytalneRentowe_Click(sender As Object, e As EventArgs) Handles chbEmerytalneRentowe.Click
        If chbEmerytalneRentowe.Checked = True Then

        Else
            ' Setting Checked from code raises no Click, but chbOgraniczenie_CheckedChanged runs
            ' PrzełącznikOgraniczenia, which hides the caps tab.
            chbOgraniczenie.Checked = False
        End If

        Wylicz()
    End Sub
    ''' <summary>
    ''' The caption mirrors the state as TAK or NIE. The two fund checkboxes below follow the same
    ''' pattern before recomputing.
    ''' </summary>
    Private Sub chbFunduszPracy_Click(sender As Object, e As EventArgs) Handles chbFunduszPracy.Click

        If chbFunduszPracy.Checked = True Then
            chbFunduszPracy.Text = "TAK"
        Else
            chbFunduszPracy.Text = "NIE"
        End If

        Wylicz()
    End Sub
    Private Sub chbFundGwarŚwiadPrac_Click(sender As Object, e As EventArgs) Handles chbFundGwarŚwiadPrac.Click

        If chbFundGwarŚwiadPrac.Checked = True Then
            chbFundGwarŚwiadPrac.Text = "TAK"
        Else
            chbFundGwarŚwiadPrac.Text = "NIE"
        End If

        Wylicz()
    End Sub
    Private Sub chbFEP_Click(sender As Object, e As EventArgs) Handles chbFEP.Click

        If chbFEP.Checked = True Then
            chbFEP.Text = "TAK"
        Else
            chbFEP.Text = "NIE"
        End If

        Wylicz()
    End Sub
    ''' <summary>
    ''' A click on the arrows raises both Click and ValueChanged, so the rate and its label are
    ''' refreshed and Wylicz runs twice. The rate is rounded to two decimal places for both the
    ''' label and the calculation.
    ''' </summary>
    Private Sub nmrStopa_Click(sender As Object, e As EventArgs) Handles nmrStopa.Click


        Stopa = Math.Round(nmrStopa.Value, 2, MidpointRounding.AwayFromZero)
        lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & Stopa.ToString("n2") & "%"

        Wylicz()
    End Sub
    Private Sub nmrStopa_ValueChanged(sender As Object, e As EventArgs) Handles nmrStopa.ValueChanged


        Stopa = Math.Round(nmrStopa.Value, 2, MidpointRounding.AwayFromZero)
        lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & Stopa.ToString("n2") & "%"

        Wylicz()
    End Sub
    ''' <summary>
    ''' Click fires only for user clicks, after the box has toggled, so PrzełącznikOgraniczenia
    ''' reads the new state. Setting Checked from code does not call it again.
    ''' </summary>
    Private Sub chbOgraniczenie_Click(sender As Object, e As EventArgs) Handles chbOgraniczenie.Click

        PrzełącznikOgraniczenia()

    End Sub
    ''' <summary>
    ''' Changing the year raises both SelectedIndexChanged and SelectedValueChanged, and each
    ''' handler calls Wylicz.
    ''' </summary>
    Private Sub cmbRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRok.SelectedIndexChanged
        Wylicz()
    End Sub
    ''' <summary>
    ''' Without a gross amount the caps option cannot be switched on: it is unchecked and its tab
    ''' hidden. Otherwise, turning it off hides the caps tab, brings back the simulation tab under
    ''' the 9000 rule and recomputes. Turning it on removes the simulation tab and shows the caps
    ''' tab, and UnHideTabPage recomputes. On both paths the two tabs end up not shown together.
    ''' </summary>
    Public Function PrzełącznikOgraniczenia()
        If dblBrutto = 0 Or txtBrutto.Text = "" Then
            MsgBox("Wprowadź wartość wynagrodzenia brutto za bieżący miesiąc!")
            chbOgraniczenie.Checked = False
            HideTabPage(tabOgraniczenie)
            Exit Function
        End If


        If chbOgraniczenie.Checked = False Then  'zmiana OFF/ON

            HideTabPage(tabOgraniczenie)

            If tabTab.Controls.Contains(tabSymulacja) Then

            Else

                ' As in txtBrutto_TextChanged, the simulation tab comes back only when gross and
                ' sick pay together are 9000 or less.
                If dblBrutto + dblWynagrodzenieChorobowe > 9000 Then

                Else
                    tabTab.Controls.Add(tabSymulacja)
                End If

            End If
            Wylicz()
        Else
            If tabTab.Controls.Contains(tabSymulacja) Then
                tabTab.Controls.Remove(tabSymulacja)
            End If
            UnHideTabPage(tabOgraniczenie)
        End If
    End Function
    ''' <summary>
    ''' The caps page is only taken out of tabTab. Its object stays in the tabOgraniczenie field, so
    ''' UnHideTabPage can add it back.
    ''' </summary>
    Private Sub HideTabPage(tabPage As TabPage)
        tabTab.TabPages.Remove(tabOgraniczenie)
    End Sub
    ''' <summary>
    ''' The caps page is added at the end of the tab list and the page at index 2 is selected. That
    ''' is the caps page only when exactly two other pages stand before it.
    ''' </summary>
    Private Sub UnHideTabPage(tabPage As TabPage)
        tabTab.TabPages.Add(tabOgraniczenie)
        tabTab.SelectTab(2)
        Wylicz()
    End Sub

    ''' <summary>
    ''' Eleven monthly amount boxes, January to November, each recompute as soon as their text
    ''' changes.
    ''' </summary>
    Private Sub miesiące_TextChanged(sender As Object, e As EventArgs) Handles txtStyczeń.TextChanged,
                                                                                txtLuty.TextChanged,
                                                                                txtMarzec.TextChanged,
                                                                                txtKwiecień.TextChanged,
                                                                                txtMaj.TextChanged,
                                                                                txtCzerwiec.TextChanged,
                                                                                txtLipiec.TextChanged,
                                                                                txtSierpień.TextChanged,
                                                                                txtWrzesień.TextChanged,
                                                                                txtPaździernik.TextChanged,
                                                                                txtListopad.TextChanged

        Wylicz()
    End Sub
    ''' <summary>
    ''' The caps tab starts hidden until the option is chosen. Setting SelectedIndex to 0 raises the
    ''' year handlers, which run the first calculation.
    ''' </summary>
    Private Sub frmKalkulatorWynagrodzeń_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tabTab.TabPages.Remove(tabOgraniczenie)

        txtBrutto.Select()
        cmbRok.SelectedIndex = 0
    End Sub
    Private Sub cmbRok_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbRok.SelectedValueChanged
        Wylicz()

    End Sub
    ''' <summary>
    ''' Handles both employer-count options and the two other-employer amount boxes. Each group is
    ''' hidden when its option is not selected, and the result is then recomputed.
    ''' </summary>
    Private Sub rdbPracaJedna_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPracaWielu.CheckedChanged,
                                                                                       rdbPracaJedna.CheckedChanged,
                                                                                       txtPrzychódDrugiegoPracodawcy.TextChanged,
                                                                                       txtSumaWszystkichPracodawców.TextChanged

        If rdbPracaJedna.Checked = False Then
            grpMiesiące.Visible = False
        End If

        If rdbPracaWielu.Checked = False Then
            grpOświadczenie.Visible = False
        End If

        Wylicz()
    End Sub
    Private Sub tabTab_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabTab.SelectedIndexChanged
        ' Returning to the employee tab puts the cursor straight into the gross box.
        If tabTab.SelectedTab Is tabPracownik Then txtBrutto.Select()
    End Sub

    ''' <summary>
    ''' These buttons and the part-time option open the form's default instances without a modal
    ''' dialog, so the calculator stays usable while they are open.
    ''' </summary>
    Private Sub btnSprawdzFundusze_Click(sender As Object, e As EventArgs) Handles btnSprawdzFundusze.Click
        frmFundusze.Show()
    End Sub

    Private Sub btnWydruk_Click(sender As Object, e As EventArgs) Handles btnWydruk.Click
        frmWydruk.Show()
    End Sub

    Private Sub rdbNiepelny_Click(sender As Object, e As EventArgs) Handles rdbNiepelny.Click
        If rdbNiepelny.Checked = True Then
            frmMiesiac.Show()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Clear raises txtKUPRzeczywiste_TextChanged, which sets dblKwotaKUP to 0 and recomputes
    ''' before the user types.
    ''' </summary>
    Private Sub txtKUPRzeczywiste_Click(sender As Object, e As EventArgs) Handles txtKUPRzeczywiste.Click
        txtKUPRzeczywiste.Clear()
        txtKUPRzeczywiste.Focus()
    End Sub
    ''' <summary>
    ''' Shared keystroke filter for all the amount boxes. Setting e.Handled to True drops the key.
    ''' Once any check drops a key, later checks do not accept it again.
    ''' </summary>
    Private Sub txtText_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBrutto.KeyPress _
                                                            , txtStyczeń.KeyPress, txtLuty.KeyPress, txtMarzec.KeyPress _
                                                            , txtKwiecień.KeyPress, txtMaj.KeyPress, txtCzerwiec.KeyPress _
                                                            , txtLipiec.KeyPress, txtSierpień.KeyPress _
                                                            , txtWrzesień.KeyPress, txtPaździernik.KeyPress _
                                                            , txtListopad.KeyPress, txtPrzychódDrugiegoPracodawcy.KeyPress _
                                                            , txtSumaWszystkichPracodawców.KeyPress _
                                                            , txtDodatkowyPrzychod.KeyPress, txtDodatkowyZUS.KeyPress _
                                                            , txtKUPRzeczywiste.KeyPress, txtPPK.KeyPress _
                                                            , txtWynagrodzenieChorobowe.KeyPress

        Dim sep As String
        ' The current culture's decimal separator decides which branch runs. Either the comma or
        ' the dot key types that separator.
        sep = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim txtPole As TextBox
        txtPole = CType(sender, TextBox)

        ' Backspace ends the If chain here, so none of the checks below apply to it and it always
        ' passes.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        ElseIf sep = "," Then

            If e.KeyChar = "." Then
                e.KeyChar = ","
            End If
            ' A second separator is refused, and so is a separator typed at the very start,
            ' because "," cannot come first.
            If e.KeyChar = "," And (txtPole.Text.Contains(",")) Then
                e.Handled = True

            End If
            If e.KeyChar = "," And txtPole.SelectionStart = 0 Then
                e.Handled = True
            End If
            ' When the text starts with "0" and the cursor is just after it, only the separator
            ' passes. "0" then "5" is refused, while "0," followed by digits is accepted.
            If e.KeyChar = "0" And txtPole.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txtPole.Text, 1) = "0" Then
                    e.Handled = True
                End If

            End If
            If e.KeyChar <> "," And txtPole.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txtPole.Text, 1) = "0" Then
                    e.Handled = True
                End If

            End If
            ' Once two digits follow the separator, a key typed after the separator is refused
            ' unless it replaces a selection. "12,34" can still become "112,34".
            If txtPole.Text.IndexOf(",") <> -1 Then
                If txtPole.Text.Length >= txtPole.Text.IndexOf(",") + 3 And txtPole.SelectionStart > txtPole.Text.IndexOf(",") And txtPole.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If
            ' Only digits and the separator are left through, and they go to the base OnKeyPress.
            ' Letters, signs and spaces are dropped.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        Else
            ' Same rules for cultures whose separator is the dot, with the comma key mapped to
            ' ".".
            If e.KeyChar = "," Then
                e.KeyChar = "."
            End If
            If e.KeyChar = "." And (txtPole.Text.Contains(".")) Then
                e.Handled = True
            End If
            If e.KeyChar = "." And txtPole.SelectionStart = 0 Then
                e.Handled = True
            End If
            If e.KeyChar = "0" And txtPole.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txtPole.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            If e.KeyChar <> "." And txtPole.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txtPole.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            If txtPole.Text.IndexOf(".") <> -1 Then
                If txtPole.Text.Length >= txtPole.Text.IndexOf(".") + 3 And txtPole.SelectionStart > txtPole.Text.IndexOf(".") And txtPole.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Unchecking clears both limit amounts and the exempt-income field on frmNadwyzkaPrzychodu.
    ''' </summary>
    Private Sub chbPrzekroczenieLimitu_CheckedChanged(sender As Object, e As EventArgs) Handles chbPrzekroczenieLimitu.CheckedChanged
        If chbPrzekroczenieLimitu.Checked = False Then
            dblDotychczasowyPrzychod = 0
            dblDochodPoPrzekroczeniu = 0
            frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = ""
        End If

        If IsNothing(dblPrógSkali) = False Then

            ' ShowDialog blocks until frmNadwyzkaPrzychodu closes, so the Wylicz call below uses
            ' whatever that dialog left behind.
            If chbPrzekroczenieLimitu.Checked = True Then
                frmNadwyzkaPrzychodu.ShowDialog()
            Else

            End If
        End If
        Wylicz()
    End Sub
    ''' <summary>
    ''' The 32 rate removes the tax-reducing amount. Going back to 17 restores it only when none of
    ''' the board-member and manager-contract checkboxes is ticked. Setting Checked here does not
    ''' raise Różne_Click, so only the Wylicz call below runs.
    ''' </summary>
    Private Sub rdbStawka32_CheckedChanged(sender As Object, e As EventArgs) Handles rdbStawka32.CheckedChanged
        If rdbStawka32.Checked = True Then

            chbKwotaZmniejszająca.Checked = False
        Else

            If chbCzlonekZarzaduOgolne.Checked = False And chbCzlonekZarzaduRyczalt.Checked = False And chbKontraktMenedzerski.Checked = False Then
                chbKwotaZmniejszająca.Checked = True
            Else
                chbKwotaZmniejszająca.Checked = False
            End If
        End If
        Wylicz()
    End Sub
    Private Sub txtKUPRzeczywiste_TextChanged(sender As Object, e As EventArgs) Handles txtKUPRzeczywiste.TextChanged

        ' Empty or non-numeric text, including the "wprowadź..." prompt, counts as zero costs.
        If IsNumeric(txtKUPRzeczywiste.Text) = False Or txtKUPRzeczywiste.Text = "" Then
            dblKwotaKUP = 0
        Else
            Double.TryParse(txtKUPRzeczywiste.Text, dblKwotaKUP)
        End If

        ' Costs above gross are refused. Example: gross 3000 and costs 3500 bring up the message,
        ' while costs of exactly 3000 are accepted. Clearing the box raises this handler again
        ' with empty text, which sets the costs to 0 and recomputes.
        If dblKwotaKUP > dblBrutto Then
            MessageBox.Show("Uwaga!" & vbNewLine & vbNewLine & "Kwota rzeczywiście poniesionych kosztów uzyskania przychodów z tytułu umowy cywilnoprawnej nie może być większa od samego przychodu." & vbNewLine & vbNewLine & "Wprowadź kwotę ponownie!", "Rzeczywiste koszty uzyskania przychodu", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtKUPRzeczywiste.Text = ""
            txtKUPRzeczywiste.Focus()
        End If

        Wylicz()
    End Sub
    ''' <summary>
    ''' Both branches reset the two PPK rates to zero. Checking the box unlocks them for new values,
    ''' and unchecking it locks them.
    ''' </summary>
    Private Sub chbPPKDobrowolne_CheckedChanged(sender As Object, e As EventArgs) Handles chbPPKDobrowolne.CheckedChanged
        If chbPPKDobrowolne.Checked = True Then
            numPPKPracownika.Enabled = True
            numPPKPracodawcy.Enabled = True

            numPPKPracownika.Value = Decimal.Zero
            numPPKPracodawcy.Value = Decimal.Zero
        Else
            numPPKPracownika.Enabled = False
            numPPKPracodawcy.Enabled = False

            numPPKPracownika.Value = Decimal.Zero
            numPPKPracodawcy.Value = Decimal.Zero
        End If
        Wylicz()
    End Sub
    ''' <summary>
    ''' Selecting the employment contract applies a fixed preset: all three contribution boxes are
    ''' ticked and locked, full time, basic costs, and the tax-reducing amount is on. The real-costs
    ''' box is hidden, and the lump-sum and student options are cleared and locked.
    ''' </summary>
    Private Sub rdbPraca_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPraca.CheckedChanged
        If rdbPraca.Checked = True Then
            lblWynagrodzenie.Text = "Wynagrodzenie zasadnicze:"
            lblKosztyPracodawcy.Text = "Łączne koszty pracodawcy:"

            txtWynagrodzenieChorobowe.Enabled = True

            chbEmerytalneRentowe.Enabled = False
            chbEmerytalneRentowe.Checked = True
            chbChorobowe.Enabled = False
            chbChorobowe.Checked = True
            chbZdrowotne.Enabled = False
            chbZdrowotne.Checked = True

            rdbPelen.Enabled = True
            rdbPelen.Checked = True
            rdbNiepelny.Enabled = True

            rdbMiejscowy.Checked = True
            rdbMiejscowy.Enabled = True
            rdbMiejscowy.Text = "Podstawowe"


            rdbZamiejscowy.Enabled = True
            rdbZamiejscowy.Text = "Zwiększone"


            rdbBrak.Enabled = True
            rdbBrak.Text = "Brak"

            txtKUPRzeczywiste.Enabled = False
            ' Each text change raises txtKUPRzeczywiste_TextChanged. "0,00" and then the empty
            ' text from Clear both leave dblKwotaKUP at 0.
            txtKUPRzeczywiste.Text = "0,00"


            chbKwotaZmniejszająca.Checked = True
            chbKwotaZmniejszająca.Enabled = True
            txtKUPRzeczywiste.Clear()
            txtKUPRzeczywiste.Visible = False

            lblOgraniczenieChorobowa.Text = ""

            chbRozliczenieRyczaltowe.Checked = False
            chbRozliczenieRyczaltowe.Enabled = False

            chbStudent.Checked = False
            chbStudent.Enabled = False

            chbCzlonekZarzaduOgolne.Enabled = True
            chbCzlonekZarzaduRyczalt.Enabled = True
            chbKontraktMenedzerski.Enabled = True

            chbPPK.Enabled = True

            chbKwotaZmniejszająca.Checked = True

        Else
            txtKUPRzeczywiste.Visible = True

            chbRozliczenieRyczaltowe.Enabled = True

            txtWynagrodzenieChorobowe.Enabled = False
            txtWynagrodzenieChorobowe.Clear()

        End If

        Wylicz()

    End Sub
End Class
