' Computes one pay calculation from the form's inputs and writes every result back to labels and
' the net text box, all in one pass of Wylicz. The pass reads and caps the amounts and picks
' per-year limits from cmbRok. It then builds the social insurance bases, with an annual cap
' tracked either from monthly fields or from totals at other employers. From those bases it
' derives employee and employer contributions, health insurance, funds, PPK, costs of income,
' taxable income, tax, net pay and totals. Every intermediate amount lives in form-level fields,
' so later steps read what earlier steps stored and each step must keep its place in the order.
' The pass also enables, disables and unchecks some checkboxes, which changes what the next pass
' sees, and it ends by calling Symulacja once all fields hold the new results.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole calculation in one pass. It assigns no return value, so callers get its
    ''' effect only through the fields and controls it updates.
    ''' </summary>
    Function Wylicz()


        'Wczytywanie danych z controlek

        'Właściwe wynagrodzenie
        If txtBrutto.Text = "" Or IsNumeric(txtBrutto.Text) = False Then
            dblBrutto = 0
        Else
            Double.TryParse(txtBrutto.Text, dblBrutto)
            dblBrutto = Math.Round(dblBrutto, 2, MidpointRounding.AwayFromZero)
        End If

        'Ograniczenie wynagrodzenia zasadniczego
        ' Above 500000 the field is cleared and everything in the Else is skipped, so all result
        ' labels keep their previous values. The later limits work differently: each one only
        ' zeroes its own amount, and the calculation continues.
        If dblBrutto > 500000 Then
            ' Only this cap stops the whole pass; the user is left with the cleared box focused.
            MsgBox("Uwaga! Kwota wynagrodzenia zasadniczego jest w programie ograniczona do 500.000,00 zł.")
            txtBrutto.Clear()
            txtBrutto.Select()
            dblBrutto = 0
        Else

            'Na jakiej podstawie umowy
            If dblBrutto > 200 Then
                chbRozliczenieRyczaltowe.Checked = False
                chbRozliczenieRyczaltowe.Enabled = False
                chbCzlonekZarzaduRyczalt.Checked = False
                chbCzlonekZarzaduRyczalt.Enabled = False
            Else
                If rdbCywilnoprawna.Checked = True Or rdbODzielo.Checked = True Then
                    chbRozliczenieRyczaltowe.Enabled = True
                Else
                    chbRozliczenieRyczaltowe.Enabled = False
                End If

                If chbCzlonekZarzaduOgolne.Checked = False And chbKontraktMenedzerski.Checked = False And chbStudent.Checked = False And rdbPraca.Checked = True Then
                    chbCzlonekZarzaduRyczalt.Enabled = True
                End If
            End If


            'Właściwe wynagrodzenie chorobowe
            If txtWynagrodzenieChorobowe.Text = "" Or IsNumeric(txtWynagrodzenieChorobowe.Text) = False Then
                dblWynagrodzenieChorobowe = 0
            Else
                Double.TryParse(txtWynagrodzenieChorobowe.Text, dblWynagrodzenieChorobowe)
                dblWynagrodzenieChorobowe = Math.Round(dblWynagrodzenieChorobowe, 2, MidpointRounding.AwayFromZero)
            End If

            'Ograniczenie wynagrodzenia chorobowego
            If dblWynagrodzenieChorobowe > 300000 Then
                MsgBox("Uwaga! Wartość wynagrodzenia chorobowego jest ograniczona w programie do 300.000,00 zł.")
                txtWynagrodzenieChorobowe.Clear()
                txtWynagrodzenieChorobowe.Select()
                dblWynagrodzenieChorobowe = 0
            End If

            'Dodatkowe podstawy wymiaru składek społecznych i zdrowotnych
            If txtDodatkowyZUS.Text = "" Or IsNumeric(txtDodatkowyZUS.Text) = False Then
                dblDodatkowyZUS = 0
            Else
                Double.TryParse(txtDodatkowyZUS.Text, dblDodatkowyZUS)
                dblDodatkowyZUS = Math.Round(dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)
            End If

            'Ograniczenie dodatkowych podstaw wymiaru składek społecznych i zdrowotnych
            If dblDodatkowyZUS > 50000 Then
                MsgBox("Uwaga! Dodatkowa kwota, która zwiększa podstawę oskładkowania ubezpieczeniem społecznym i zdrowotnym jest ograniczona w programie do 50.000,00 zł.")
                txtDodatkowyZUS.Clear()
                txtDodatkowyZUS.Select()
                dblDodatkowyZUS = 0
            End If

            'Dodatkowy przychód podlegający opodatkowaniu
            If txtDodatkowyPrzychod.Text = "" Or IsNumeric(txtDodatkowyPrzychod.Text) = False Then
                dblDodatkowyPrzychod = 0
            Else
                Double.TryParse(txtDodatkowyPrzychod.Text, dblDodatkowyPrzychod)
                dblDodatkowyPrzychod = Math.Round(dblDodatkowyPrzychod, 2, MidpointRounding.AwayFromZero)
            End If

            'Ograniczenie dodatkowego przychodu podlegającego opodatkowaniu
            If dblDodatkowyPrzychod > 50000 Then
                MsgBox("Uwaga! Kwota dodatkowego przychodu podlegającemu opodatkowaniu podatkiem dochodowym od soób fizycznych jest ograniczona w programie do 50.000,00 zł.")
                txtDodatkowyPrzychod.Clear()
                txtDodatkowyPrzychod.Select()
                dblDodatkowyPrzychod = 0
            End If

            'Dodatkowy przychód PPK podlegający opodatkowaniu
            If txtPPK.Text = "" Or IsNumeric(txtPPK.Text) = False Then
                dblDodatkowyPrzychodPPK = 0
            Else
                Double.TryParse(txtPPK.Text, dblDodatkowyPrzychodPPK)
                dblDodatkowyPrzychodPPK = Math.Round(dblDodatkowyPrzychodPPK, 2, MidpointRounding.AwayFromZero)
            End If

            'Ograniczenie dodatkowego przychodu PPK podlegającego opodatkowaniu
            If dblDodatkowyPrzychodPPK > 5000 Then
                MsgBox("Uwaga! Kwota dodatkowego przychodu z tytułu PPK podlegającemu opodatkowaniu podatkiem dochodowym od soób fizycznych jest ograniczona w programie do 5.000,00 zł.")
                txtPPK.Clear()
                txtPPK.Select()
                dblDodatkowyPrzychodPPK = 0
            End If

            'Określenie wybranego roku i wskazania wartością właściwych pól 
            Select Case cmbRok.SelectedIndex
                Case 0
                    OgraniczenieRok = 157770
                    dblOgraniczenieChorobowe = 13147.5
                    dblPrógSkali = 85528
                Case 1
                    OgraniczenieRok = 156810
                    dblOgraniczenieChorobowe = 13067.5
                    dblPrógSkali = 85528

            End Select

            'Sprawdzenie przekroczenie progu skali do 26 lat (tylko na umowę o pracę)
            If rdbDo26.Checked = True And chbPrzekroczenieLimitu.Checked = False Then
                If Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero) > 0 Then
                    dblDochodPoPrzekroczeniu = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero)
                    chbPrzekroczenieLimitu.Enabled = True
                Else
                    dblDochodPoPrzekroczeniu = 0
                    chbPrzekroczenieLimitu.Enabled = True
                End If
            End If

            ' Leaving the under-26 mode unchecks and locks chbPrzekroczenieLimitu and zeroes both
            ' carried amounts, so returning to that mode starts from no prior revenue.
            If rdbDo26.Checked = False Then
                chbPrzekroczenieLimitu.Checked = False
                chbPrzekroczenieLimitu.Enabled = False
                dblDotychczasowyPrzychod = 0
                dblDochodPoPrzekroczeniu = 0
            End If

            'Sprawdzenie czy emerytalne i rentowe i ich ograniczenie
            If chbEmerytalneRentowe.Checked = True Then
                'Podstawa ubezpieczenia emerytarnego i rentowego
                If chbOgraniczenie.Checked = False Then
                    If Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero) <= OgraniczenieRok Then
                        KasujOpisy()
                        dblPodstawaUbezpieczeniaEmerytRent = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)
                    Else
                        WpiszOpisy()
                        dblPodstawaUbezpieczeniaEmerytRent = Math.Round(OgraniczenieRok, 2, MidpointRounding.AwayFromZero)
                    End If
                End If


                'Ograniczenie podstawy ubezpieczenia emerytarnego i rentowego
                If chbOgraniczenie.Checked = True Then
                    ' The cap and the selected year are shown next to the monthly figures so the
                    ' user can compare them.
                    lblLimitRoczny.Text = Format(OgraniczenieRok, "n2")
                    lblAktywnyRok.Text = cmbRok.Text

                    'Jeżeli tylko jeden pracodawca
                    If rdbPracaJedna.Checked = True Then
                        grpMiesiące.Visible = True
                        grpOświadczenie.Visible = False
                        'Styczeń
                        Dim dblSt As Double
                        ' Month boxes skip the IsNumeric check. Text that Double.TryParse rejects
                        ' leaves the month at 0, because TryParse sets its output to 0 on failure.
                        ' Eleven months are read, January through November.
                        If txtStyczeń.Text = "" Then
                            dblSt = 0
                        Else
                            Double.TryParse(txtStyczeń.Text, dblSt)
                            dblSt = Math.Round(dblSt, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Luty
                        Dim dblLt As Double
                        If txtLuty.Text = "" Then
                            dblLt = 0
                        Else
                            Double.TryParse(txtLuty.Text, dblLt)
                            dblLt = Math.Round(dblLt, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Marzec
                        Dim dblMrz As Double
                        If txtMarzec.Text = "" Then
                            dblMrz = 0
                        Else
                            Double.TryParse(txtMarzec.Text, dblMrz)
                            dblMrz = Math.Round(dblMrz, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Kwiecień
                        Dim dblKw As Double
                        If txtKwiecień.Text = "" Then
                            dblKw = 0
                        Else
                            Double.TryParse(txtKwiecień.Text, dblKw)
                            dblKw = Math.Round(dblKw, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Maj
                        Dim dblMj As Double
                        If txtMaj.Text = "" Then
                            dblMj = 0
                        Else
                            Double.TryParse(txtMaj.Text, dblMj)
                            dblMj = Math.Round(dblMj, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Czerwiec
                        Dim dblCzr As Double
                        If txtCzerwiec.Text = "" Then
                            dblCzr = 0
                        Else
                            Double.TryParse(txtCzerwiec.Text, dblCzr)
                            dblCzr = Math.Round(dblCzr, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Lipiec
                        Dim dblLp As Double
                        If txtLipiec.Text = "" Then
                            dblLp = 0
                        Else
                            Double.TryParse(txtLipiec.Text, dblLp)
                            dblLp = Math.Round(dblLp, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Sierpień
                        Dim dblSrp As Double
                        If txtSierpień.Text = "" Then
                            dblSrp = 0
                        Else
                            Double.TryParse(txtSierpień.Text, dblSrp)
                            dblSrp = Math.Round(dblSrp, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Wrzesień
                        Dim dblWrz As Double
                        If txtWrzesień.Text = "" Then
                            dblWrz = 0
                        Else
                            Double.TryParse(txtWrzesień.Text, dblWrz)
                            dblWrz = Math.Round(dblWrz, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Październik
                        Dim dblPdz As Double
                        If txtPaździernik.Text = "" Then
                            dblPdz = 0
                        Else
                            Double.TryParse(txtPaździernik.Text, dblPdz)
                            dblPdz = Math.Round(dblPdz, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Listopad
                        Dim dblLst As Double
                        If txtListopad.Text = "" Then
                            dblLst = 0
                        Else
                            Double.TryParse(txtListopad.Text, dblLst)
                            dblLst = Math.Round(dblLst, 2, MidpointRounding.AwayFromZero)
                        End If
                        'Suma roku
                        Double.TryParse(dblSt + dblLt + dblMrz + dblKw + dblMj + dblCzr + dblLp + dblSrp + dblWrz + dblPdz + dblLst, SumaRoku)
                        ' SumaRoku and Przekroczenie are form fields, so their values remain
                        ' available to the rest of the class after this pass.
                        SumaRoku = Math.Round(SumaRoku, 2, MidpointRounding.AwayFromZero)
                        lblSumaRoku.Text = Format(SumaRoku, "n2")

                        'Sprawdzenie i określenie opisów i przekroczonej kwoty
                        If SumaRoku > OgraniczenieRok Then
                            lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                            ' The shown difference still adds this month, so earlier months of
                            ' 160000 plus gross 5000 against cap 157770 read 7230.
                            lblPrzekroczenieRóżnica.Text = Format(Math.Round(SumaRoku + dblBrutto + dblDodatkowyZUS - OgraniczenieRok, 2, MidpointRounding.AwayFromZero), "n2")
                            lblLimit.Text = ""
                            WpiszOpisy()
                            dblPodstawaUbezpieczeniaEmerytRent = 0
                        Else
                            ' Overshoot is year-to-date + this month − cap. Zero or less means the
                            ' whole month fits and the shown overshoot is set to 0.
                            Double.TryParse(SumaRoku + dblBrutto + dblDodatkowyZUS - OgraniczenieRok, Przekroczenie)
                            Przekroczenie = Math.Round(Przekroczenie, 2, MidpointRounding.AwayFromZero)
                            If Przekroczenie <= 0 Then
                                Przekroczenie = 0
                                lblOgraniczenieMiesięczneTekst.Text = "Kwota limitu nie została jeszcze przekroczona!"
                                lblPrzekroczenieRóżnica.Text = Format(Przekroczenie, "n2")
                                lblLimit.Text = ""
                                KasujOpisy()
                                dblPodstawaUbezpieczeniaEmerytRent = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)
                            Else

                                WpiszOpisy()
                                lblPrzekroczenieRóżnica.Text = Format(Przekroczenie, "n2")
                                lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
                                dblPodstawaUbezpieczeniaEmerytRent = Math.Round(OgraniczenieRok - SumaRoku, 2, MidpointRounding.AwayFromZero)
                                lblLimit.Text = Format(dblPodstawaUbezpieczeniaEmerytRent, "n2")
                            End If
                        End If

                    End If

                    'Jeżeli wielu pracowników
                    If rdbPracaWielu.Checked = True Then
                        ' Several employers: grpOświadczenie replaces the month group. The
                        ' previous total and the revenue at the second employer come from two text
                        ' boxes, parsed like the month boxes.
                        grpMiesiące.Visible = False
                        grpOświadczenie.Visible = True

                        'Suma dotychczasowych pracodawców
                        If txtSumaWszystkichPracodawców.Text = "" Then
                            SumaUWieluPracodawców = 0
                        Else
                            Double.TryParse(txtSumaWszystkichPracodawców.Text, SumaUWieluPracodawców)
                            SumaUWieluPracodawców = Math.Round(SumaUWieluPracodawców, 2, MidpointRounding.AwayFromZero)
                        End If

                        'Przychód u drugiego pracodawcy
                        If txtPrzychódDrugiegoPracodawcy.Text = "" Then
                            PrzychódUDrugiego = 0
                        Else
                            Double.TryParse(txtPrzychódDrugiegoPracodawcy.Text, PrzychódUDrugiego)
                            PrzychódUDrugiego = Math.Round(PrzychódUDrugiego, 2, MidpointRounding.AwayFromZero)
                        End If

                        'Sprawdzenie i określenie opisów i przekroczonej kwoty
                        If SumaUWieluPracodawców > OgraniczenieRok Then
                            lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                            lblPrzekroczenieRóżnica.Text = Format(Math.Round(SumaUWieluPracodawców + dblBrutto + dblDodatkowyZUS - OgraniczenieRok, 2, MidpointRounding.AwayFromZero), "n2")
                            lblLimit.Text = ""
                            WpiszOpisy()
                            dblPodstawaUbezpieczeniaEmerytRent = 0
                        Else
                            Double.TryParse(SumaUWieluPracodawców + PrzychódUDrugiego + dblBrutto + dblDodatkowyZUS - OgraniczenieRok, Przekroczenie)
                            Przekroczenie = Math.Round(Przekroczenie, 2, MidpointRounding.AwayFromZero)
                            If Przekroczenie <= 0 Then
                                lblOgraniczenieMiesięczneTekst.Text = "Kwota limitu nie została jeszcze przekroczona!"
                                ' The integer 0 is written without the n2 format the other
                                ' branches use.
                                lblPrzekroczenieRóżnica.Text = 0
                                lblLimit.Text = ""
                                KasujOpisy()
                                dblPodstawaUbezpieczeniaEmerytRent = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)
                            Else

                                lblPrzekroczenieRóżnica.Text = Format(Przekroczenie, "n2")

                                ' The overshoot is shared between this employer and the second one
                                ' in proportion to their amounts for the month, and this
                                ' employer's share is cut from its base. Limit = B − (S + B + P −
                                ' cap) × B / (B + P), where B = gross + dblDodatkowyZUS, S =
                                ' previous total and P = second employer. With S 150000, B 6000, P
                                ' 4000 and cap 157770: the overshoot is 2230, the share is 1338
                                ' and Limit is 4662. Here S is at most the cap while the overshoot
                                ' is positive, so B + P is above 0.
                                Double.TryParse(dblBrutto + dblDodatkowyZUS - ((SumaUWieluPracodawców + dblBrutto + dblDodatkowyZUS + PrzychódUDrugiego - OgraniczenieRok) * (dblBrutto + dblDodatkowyZUS)) / (dblBrutto + dblDodatkowyZUS + PrzychódUDrugiego), Limit)
                                Limit = Math.Round(Limit, 2, MidpointRounding.AwayFromZero)

                                lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
                                lblLimit.Text = Format(Limit, "n2")
                                WpiszOpisy()
                                dblPodstawaUbezpieczeniaEmerytRent = Math.Round(Limit, 2, MidpointRounding.AwayFromZero)

                            End If
                        End If
                    End If

                End If


                'Sprawdzenie czy chorobowe
                If chbChorobowe.Checked = True Then
                    dblPodstawaChorobowego = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)

                    'Ograniczenie podstawy ubezpieczenia chorobowego na rzecz umowy cywilnoprawnej
                    If rdbCywilnoprawna.Checked = True Then
                        If dblPodstawaChorobowego > dblOgraniczenieChorobowe Then
                            dblPodstawaChorobowego = dblOgraniczenieChorobowe
                            lblOgraniczenieChorobowa.Text = "! Ograniczona !"
                        Else
                            lblOgraniczenieChorobowa.Text = ""
                        End If
                    End If
                Else
                    dblPodstawaChorobowego = 0
                    lblOgraniczenieChorobowa.Text = ""
                End If
                dblPodstawaChorobowego = Math.Round(dblPodstawaChorobowego, 2, MidpointRounding.AwayFromZero)

                'Podstawa ubezpieczenia wypadkowego
                dblPodstawaWypadkowa = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)

            Else
                dblPodstawaUbezpieczeniaEmerytRent = 0
                dblPodstawaChorobowego = 0
                dblPodstawaWypadkowa = 0
            End If

            ' The employee side and the employer side show the same retirement/disability base.
            lblPodstawER.Text = Format(dblPodstawaUbezpieczeniaEmerytRent, "n2")
            lblPodstawaERPracodawcy.Text = Format(dblPodstawaUbezpieczeniaEmerytRent, "n2")
            lblPodstawChorobowych.Text = Format(dblPodstawaChorobowego, "n2")
            lblPodstawaWypadkowaPracodawcy.Text = Format(dblPodstawaWypadkowa, "n2")


            'Ubezpieczenie emerytalne
            dblUbezpieczenieEmerytalne = Math.Round(dblStawkaEmerytalna * dblPodstawaUbezpieczeniaEmerytRent, 2, MidpointRounding.AwayFromZero)
            lblEmerytalne.Text = Format(dblUbezpieczenieEmerytalne, "n2")
            dblUbezpieczenieEmerytalnePr = Math.Round(dblStawkaEmerytalnaPr * dblPodstawaUbezpieczeniaEmerytRent, 2, MidpointRounding.AwayFromZero)
            lblEmerytalnePracod.Text = Format(dblUbezpieczenieEmerytalnePr, "n2")

            'Ubezpieczenie rentowe
            dblUbezpieczenieRentowe = Math.Round(dblStawkaRentowa * dblPodstawaUbezpieczeniaEmerytRent, 2, MidpointRounding.AwayFromZero)
            lblRentowe.Text = Format(dblUbezpieczenieRentowe, "n2")
            dblUbezpieczenieRentowePr = Math.Round(dblStawkaRentowaPr * dblPodstawaUbezpieczeniaEmerytRent, 2, MidpointRounding.AwayFromZero)
            lblRentowePracod.Text = Format(dblUbezpieczenieRentowePr, "n2")

            'Ubezpieczenie chorobowe
            dblUbezpieczenieChorobowe = Math.Round(dblStawkaChorobowa * dblPodstawaChorobowego, 2, MidpointRounding.AwayFromZero)
            lblChorobowe.Text = Format(dblUbezpieczenieChorobowe, "n2")

            'Ubezpieczenie wypadkowe pracodawcy
            Double.TryParse(nmrStopa.Value, dblStawkaWypadkowa)
            lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & dblStawkaWypadkowa & " %"
            dblStawkaWypadkowa = Math.Round(dblStawkaWypadkowa, 2, MidpointRounding.AwayFromZero)
            dblUbezpieczenieWypadkowe = Math.Round((dblStawkaWypadkowa / 100) * dblPodstawaWypadkowa, 2, MidpointRounding.AwayFromZero)
            lblWypadkowe.Text = Format(dblUbezpieczenieWypadkowe, "n2")

            ' The employee sum covers retirement, disability and sickness. The employer sum
            ' replaces sickness with the accident contribution.
            lblSumaSpolecznego.Text = Format(Math.Round(dblUbezpieczenieEmerytalne + dblUbezpieczenieRentowe + dblUbezpieczenieChorobowe, 2, MidpointRounding.AwayFromZero), "n2")
            lblSumaSpołecznychPracod.Text = Format(Math.Round(dblUbezpieczenieEmerytalnePr + dblUbezpieczenieRentowePr + dblUbezpieczenieWypadkowe, 2, MidpointRounding.AwayFromZero), "n2")


            ' The nominal employee rate is 11.26 with retirement/disability on, plus 2.45 with
            ' sickness, so 13.71 with both.
            Dim dblProcent As Double = 0
            If chbEmerytalneRentowe.Checked = True Then
                dblProcent = 11.26
            End If
            If chbChorobowe.Checked = True Then
                dblProcent = dblProcent + 2.45
            End If
            ' The label texts written earlier in this pass act as flags here. When either holds
            ' text, the shown rate becomes the real contributions divided by the uncapped base, so
            ' this depends on those labels being set before this point. Without a base the
            ' nominal rate stays.
            If (lblOgraniczenieChorobowa.Text <> "" Or lblOgraniczoneEmerytRent.Text <> "") And dblBrutto + dblDodatkowyZUS <> 0 Then
                dblProcent = (dblUbezpieczenieEmerytalne + dblUbezpieczenieRentowe + dblUbezpieczenieChorobowe) / (dblBrutto + dblDodatkowyZUS) * 100
            End If
            ' The rate is joined with & after rounding, so it uses the default number-to-string
            ' form rather than n2.
            lblProcent.Text = Math.Round(dblProcent, 2, MidpointRounding.AwayFromZero) & "%  podstawy"

            'Ubezpieczenie zdrowotne

            'Podstawa wymiaru ubezpieczenia zdrowotnego
            If chbZdrowotne.Checked = True Then
                dblPodstawaUbezpieczeniaZdrowotnego = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyZUS - dblUbezpieczenieEmerytalne - dblUbezpieczenieRentowe - dblUbezpieczenieChorobowe, 2, MidpointRounding.AwayFromZero)
            Else
                dblPodstawaUbezpieczeniaZdrowotnego = 0
            End If
            lblPodstawaZdrowotnego.Text = Format(dblPodstawaUbezpieczeniaZdrowotnego, "n2")

            ' Two amounts come from the same base: the full contribution at dblStawkaZdrowotna and
            ' the deductible part at dblStawkaZdrowotnaOdliczana. Both can still be capped by the
            ' hypothetical tax further down, so they are provisional until that check.
            dblUbezpieczenieZdrowotne = Math.Round(dblStawkaZdrowotna * dblPodstawaUbezpieczeniaZdrowotnego, 2, MidpointRounding.AwayFromZero)
            lblZdrowotne.Text = Format(dblUbezpieczenieZdrowotne, "n2")
            dblUbezpieczenieZdrowotneOdliczane = Math.Round(dblStawkaZdrowotnaOdliczana * dblPodstawaUbezpieczeniaZdrowotnego, 2, MidpointRounding.AwayFromZero)



            'Fundusz Pracy i Fundusz Gwarantowanych Świadczeń Pracowniczych 
            If chbFunduszPracy.Checked = True Or chbFundGwarŚwiadPrac.Checked = True Then
                dblPodstawaFunduszy = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)
            Else
                dblPodstawaFunduszy = 0
            End If
            If chbFunduszPracy.Checked = True Then
                dblFunduszPracy = Math.Round(dblStawkaFP * dblPodstawaFunduszy, 2, MidpointRounding.AwayFromZero)
            Else
                dblFunduszPracy = 0
            End If
            If chbFundGwarŚwiadPrac.Checked = True Then
                dblFGSP = Math.Round(dblStawkaFGSP * dblPodstawaFunduszy, 2, MidpointRounding.AwayFromZero)
            Else
                dblFGSP = 0
            End If
            lblPodstawaFunduszy.Text = Format(dblPodstawaFunduszy, "n2")
            lblFunduszPracy.Text = Format(dblFunduszPracy, "n2")
            lblFGŚP.Text = Format(dblFGSP, "n2")

            ' This total leaves out FEP. dblSumaFunduszy is reassigned with FEP near the end, and
            ' lblFunduszeRazem shows that later value.
            dblSumaFunduszy = Math.Round(dblFunduszPracy + dblFGSP, 2, MidpointRounding.AwayFromZero)
            lblSumaFunduszy.Text = Format(dblSumaFunduszy, "n2")


            'Fundusz Emerytur Pomostowych
            If chbFEP.Checked = True Then
                dblPodstawaFEP = Math.Round(dblPodstawaUbezpieczeniaEmerytRent, 2, MidpointRounding.AwayFromZero)
            Else
                dblPodstawaFEP = 0
            End If
            lblPodstawaFunduszFEP.Text = Format(dblPodstawaFEP, "n2")
            dblFEP = Math.Round(dblStawkaFEP * dblPodstawaFEP, 2, MidpointRounding.AwayFromZero)
            lblFunduszFEP.Text = Format(dblFEP, "n2")

            'PPK
            dblPodstawaPPK = Math.Round(dblBrutto + dblDodatkowyZUS, 2, MidpointRounding.AwayFromZero)
            dblStawkaPPKPracownika = 0.02
            dblStawkaPPKPracodawcy = 0.015
            If chbPPKDobrowolne.Checked = True Then
                dblStawkaPPKPracownika = Math.Round(dblStawkaPPKPracownika + CDbl(numPPKPracownika.Value / 100), 4)
                dblStawkaPPKPracodawcy = Math.Round(dblStawkaPPKPracodawcy + CDbl(numPPKPracodawcy.Value / 100), 4)
            End If
            ' With chbPPK off, both PPK amounts are 0 even when the rates were raised.
            If chbPPK.Checked = True Then
                dblPPKPracownika = Math.Round(dblStawkaPPKPracownika * dblPodstawaPPK, 2, MidpointRounding.AwayFromZero)
                dblPPKPracodawcy = Math.Round(dblStawkaPPKPracodawcy * dblPodstawaPPK, 2, MidpointRounding.AwayFromZero)
            Else
                dblPPKPracownika = 0
                dblPPKPracodawcy = 0
            End If
            lblPPKPracownika.Text = Format(dblPPKPracownika, "n2")
            lblPPKPracodawcy.Text = Format(dblPPKPracodawcy, "n2")

            'Kwota koszty uzyskania przychodów
            If rdbPraca.Checked = True Then
                If rdbMiejscowy.Checked = True Then
                    dblKwotaKUP = 250
                End If
                If rdbZamiejscowy.Checked = True Then
                    dblKwotaKUP = 300
                End If
                If rdbBrak.Checked = True Then
                    dblKwotaKUP = 0
                End If
            End If

            ' Civil and work contracts: cost = rate × (gross + PPK − employee social
            ' contributions), with 0.2 for rdbMiejscowy and 0.5 for rdbZamiejscowy. For example,
            ' 0.2 × (5000 − 685.50) = 862.90. With rdbZamiejscowy the cost is capped at
            ' dblPrógSkali. With rdbBrak, the figure from txtKUPRzeczywiste replaces the computed
            ' one.
            If rdbCywilnoprawna.Checked = True Or rdbODzielo.Checked = True Then
                If rdbMiejscowy.Checked = True Then
                    dblStawkaKUP = 0.2
                End If
                If rdbZamiejscowy.Checked = True Then
                    dblStawkaKUP = 0.5
                End If
                dblKwotaKUP = Math.Round(dblStawkaKUP * (dblBrutto + dblDodatkowyPrzychodPPK - dblUbezpieczenieEmerytalne - dblUbezpieczenieRentowe - dblUbezpieczenieChorobowe), 2, MidpointRounding.AwayFromZero)

                If rdbZamiejscowy.Checked = True Then
                    If dblKwotaKUP > dblPrógSkali Then
                        dblKwotaKUP = Math.Round(dblPrógSkali, 2, MidpointRounding.AwayFromZero)
                        lblOgraniczoneKUP.Text = "! Ograniczone !"
                    Else
                        lblOgraniczoneKUP.Text = ""
                    End If
                End If
                'Kwota kup w przypadku braku możliwości zastosowania kup miejscowych/zamiejscowych
                If rdbBrak.Checked = True Then
                    If IsNumeric(txtKUPRzeczywiste.Text) = False Or txtKUPRzeczywiste.Text = "" Then
                        dblKwotaKUP = 0
                    Else
                        Double.TryParse(txtKUPRzeczywiste.Text, dblKwotaKUP)
                        dblKwotaKUP = Math.Round(dblKwotaKUP, 2, MidpointRounding.AwayFromZero)
                    End If
                End If
            End If

            'Gdy umowa na rzecz pracy, a ryczałt 
            If chbRozliczenieRyczaltowe.Checked = True Then
                dblKwotaKUP = 0
            End If

            dblKwotaKUP = Math.Round(dblKwotaKUP, 2, MidpointRounding.AwayFromZero)
            ' The cost is copied before the under-26 zeroing, so the hypothetical income below
            ' still subtracts the regular costs.
            dblKUPHipotetyczne = Math.Round(dblKwotaKUP, 2, MidpointRounding.AwayFromZero)

            If rdbDo26.Checked = True Then
                dblKwotaKUP = 0
            End If
            ' Under 26 the displayed cost is 0, because those paths tax only the amount above the
            ' threshold.
            lblKUP.Text = Format(dblKwotaKUP, "n2")

            'Dochód gdy do 26 lat, bez przekroczenia progu podatkowego
            If rdbDo26.Checked = True And chbPrzekroczenieLimitu.Checked = False Then
                If Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero) > 0 Then
                    dblDochodPoPrzekroczeniu = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero)
                Else
                    dblDochodPoPrzekroczeniu = 0
                End If
                dblDochod = Math.Round(dblDodatkowyPrzychod + dblDochodPoPrzekroczeniu, 0, MidpointRounding.AwayFromZero)
            End If


            'Sprawdzenie (badanie) dochodu gdy do 26 lat i przekroczenie progu podatkowego
            If rdbDo26.Checked = True And chbPrzekroczenieLimitu.Checked = True Then
                If Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS + dblDotychczasowyPrzychod, 2, MidpointRounding.AwayFromZero) <= dblPrógSkali Then
                    dblDochodPoPrzekroczeniu = 0
                Else
                    dblDochodPoPrzekroczeniu = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS + dblDotychczasowyPrzychod - dblPrógSkali, 2, MidpointRounding.AwayFromZero)
                End If
                dblDochod = Math.Round(dblDodatkowyPrzychod + dblDochodPoPrzekroczeniu, 0, MidpointRounding.AwayFromZero)
            End If

            ' For everyone else, income = all revenue − costs − employee social contributions,
            ' rounded to whole units. For example, 5000 − 250 − 685.50 = 4064.50, which rounds to
            ' 4065.
            If rdbDo26.Checked = False Then
                dblDotychczasowyPrzychod = 0
                dblDochodPoPrzekroczeniu = 0

                dblDochod = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychod + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblKwotaKUP - dblUbezpieczenieEmerytalne - dblUbezpieczenieRentowe - dblUbezpieczenieChorobowe, 0, MidpointRounding.AwayFromZero)
            End If


            'Dochód hipotetyczny (do stawki nie podlegającemu pomniejszeniu na zmniejszające kwoty kup)
            dblDochódHipotetyczny = Math.Round(dblBrutto + dblWynagrodzenieChorobowe + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblKUPHipotetyczne - dblUbezpieczenieEmerytalne - dblUbezpieczenieRentowe - dblUbezpieczenieChorobowe, 0, MidpointRounding.AwayFromZero)

            'Gdy umowa na rzecz pracy i ryczałt dochód
            If chbRozliczenieRyczaltowe.Checked = True Then dblDochod = Math.Round(dblBrutto + dblDodatkowyPrzychodPPK, 0, MidpointRounding.AwayFromZero)

            'Ograniczenie dochodu do wartości zero
            If dblDochod < 0 Then dblDochod = 0
            If dblDochódHipotetyczny < 0 Then dblDochódHipotetyczny = 0

            lblDochód.Text = Format(dblDochod, "n0")

            'Stawa podatku dochodowego
            If rdbStawka17.Checked = True Then dblStawkaPodatku = 0.17
            If rdbStawka32.Checked = True Then dblStawkaPodatku = 0.32
            lblStawkaPodatku.Text = Format(dblStawkaPodatku * 100, "n0") & " %"

            'Kwota zmniejszająca podatek
            If rdbCywilnoprawna.Checked = True Or rdbODzielo.Checked = True Then
                dblKwotaZmniejszająca = 0
            End If
            If rdbPraca.Checked = True Then
                If chbKwotaZmniejszająca.Checked = True Then
                    dblKwotaZmniejszająca = 43.76
                Else
                    dblKwotaZmniejszająca = 0
                End If
            End If
            dblKwotaZmniejszająca = Math.Round(dblKwotaZmniejszająca, 2, MidpointRounding.AwayFromZero)
            lblKwotaZmniejszającaPodatek.Text = Format(dblKwotaZmniejszająca, "n2")

            'Podatek dochodowy

            If rdbPraca.Checked = True Then
                dblPDOF = Math.Round(dblStawkaPodatku * dblDochod - dblKwotaZmniejszająca, 2, MidpointRounding.AwayFromZero)
                dblPDOFHipotetyczny = Math.Round(dblStawkaPodatku * dblDochódHipotetyczny - dblKwotaZmniejszająca, 2, MidpointRounding.AwayFromZero)
            End If

            If rdbCywilnoprawna.Checked = True Or rdbODzielo.Checked = True Then
                dblPDOF = Math.Round(dblStawkaPodatku * dblDochod, 2, MidpointRounding.AwayFromZero)
                dblPDOFHipotetyczny = Math.Round(dblStawkaPodatku * dblDochódHipotetyczny, 2, MidpointRounding.AwayFromZero)
            End If

            'Ograniczenie podatku dochodowego do wartości zero
            If dblPDOF < 0 Then dblPDOF = 0
            If dblPDOFHipotetyczny < 0 Then dblPDOFHipotetyczny = 0

            'Gdy umowa na rzecz pracy i ryczałt podatek dochodowy
            If chbRozliczenieRyczaltowe.Checked = True Then dblPDOFHipotetyczny = 0

            lblPodatekDochodowy.Text = Format(dblPDOF, "n2")
            lblPodatekHipotetyczny.Text = Format(dblPDOFHipotetyczny, "n2")

            'Sprawdzanie czy jest możliwe odliczenie składki zdrowotnej od należnego podatku
            If chbRozliczenieRyczaltowe.Checked = False Then
                If dblUbezpieczenieZdrowotne > dblPDOFHipotetyczny Then
                    dblUbezpieczenieZdrowotne = dblPDOFHipotetyczny
                    lblZdrowotne.Text = Format(dblUbezpieczenieZdrowotne, "n2")
                    lblZdrowotneOgraniczone.Text = "! Ograniczone !"
                Else
                    lblZdrowotneOgraniczone.Text = ""
                End If

                If dblUbezpieczenieZdrowotneOdliczane > dblPDOFHipotetyczny Then
                    dblUbezpieczenieZdrowotneOdliczane = dblPDOFHipotetyczny
                    lblZdrowotneOdliczOgraniczone.Text = "! Ograniczone !"
                Else
                    lblZdrowotneOdliczOgraniczone.Text = ""
                End If

                If rdbDo26.Checked = True Then
                    dblUbezpieczenieZdrowotneOdliczane = 0
                    lblZdrowotneOdliczOgraniczone.Text = "! Ograniczone !"
                End If
            Else
                dblUbezpieczenieZdrowotneOdliczane = 0
                lblZdrowotneOdliczOgraniczone.Text = ""
                lblZdrowotneOgraniczone.Text = ""
            End If
            lblZdrowotneOdliczane.Text = Format(dblUbezpieczenieZdrowotneOdliczane, "n2")

            ' The advance is tax − deductible health part, rounded to whole units; for example,
            ' 647.29 − 333.00 = 314.29 gives 314.
            dblPDOFDoZaplaty = Math.Round(dblPDOF - dblUbezpieczenieZdrowotneOdliczane, 0, MidpointRounding.AwayFromZero)

            'Dla beneficjantów umowa na rzecz pracy - podatek ograniczony w przypadku przekroczenia progu podatkowego
            If rdbDo26.Checked = True Then
                lblPodatekOgraniczony.Text = "! Ograniczona!"
            Else
                lblPodatekOgraniczony.Text = ""
            End If

            lblZaliczka.Text = Format(dblPDOFDoZaplaty, "n0")

            'Wynagrodzenie netto
            dblNetto = Math.Round(dblBrutto + dblWynagrodzenieChorobowe - dblUbezpieczenieEmerytalne - dblUbezpieczenieRentowe - dblUbezpieczenieChorobowe - dblUbezpieczenieZdrowotne - dblPDOFDoZaplaty - dblPPKPracownika, 2, MidpointRounding.AwayFromZero)

            If dblNetto < 0 Then dblNetto = 0

            txtNetto.Text = Format(dblNetto, "n2")

            'Suma ubezpieczen i funduszyw 
            dblSumaSpolecznych = Math.Round(dblUbezpieczenieEmerytalne + dblUbezpieczenieEmerytalnePr + dblUbezpieczenieRentowe + dblUbezpieczenieRentowePr + dblUbezpieczenieChorobowe + dblUbezpieczenieWypadkowe, 2, MidpointRounding.AwayFromZero)
            dblSumaFunduszy = Math.Round(dblFunduszPracy + dblFGSP + dblFEP, 2, MidpointRounding.AwayFromZero)
            dblSumaPPK = Math.Round(dblPPKPracodawcy + dblPPKPracownika, 2, MidpointRounding.AwayFromZero)
            dblSumaCalegoZUS = Math.Round(dblSumaSpolecznych + dblSumaFunduszy + dblSumaPPK + dblUbezpieczenieZdrowotne, 2, MidpointRounding.AwayFromZero)

            lblSpoleczneRazem.Text = Format(dblSumaSpolecznych, "n2")
            lblZdrowotneRazem.Text = Format(dblUbezpieczenieZdrowotne, "n2")
            lblFunduszeRazem.Text = Format(dblSumaFunduszy, "n2")
            lblSumaPPK.Text = Format(dblSumaPPK, "n2")
            lblZUSRazem.Text = Format(dblSumaCalegoZUS, "n2")
            lblBruttoRazem.Text = Format(dblBrutto + dblWynagrodzenieChorobowe, "n2")
            lblNarzutRazem.Text = Format(Math.Round(dblUbezpieczenieEmerytalnePr + dblUbezpieczenieRentowePr + dblUbezpieczenieWypadkowe + dblFunduszPracy + dblFGSP + dblFEP + dblPPKPracodawcy, 2, MidpointRounding.AwayFromZero), "n2")
            ' The employer cost starts from gross alone, without sick pay or dblDodatkowyZUS, and
            ' adds the same employer charges summed for lblNarzutRazem.
            lblKosztyRazem.Text = Format(Math.Round(dblBrutto + dblUbezpieczenieEmerytalnePr + dblUbezpieczenieRentowePr + dblUbezpieczenieWypadkowe + dblFunduszPracy + dblFGSP + dblFEP + dblPPKPracodawcy, 2, MidpointRounding.AwayFromZero), "n2")

            'Symulacja
            Symulacja()

        End If
    End Function


End Class
