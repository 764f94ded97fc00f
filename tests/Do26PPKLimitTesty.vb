''' <summary>
''' Ulga do 26 lat z miesiącem przekroczenia limitu, PPK i roczne ograniczenie podstawy
''' emerytalno-rentowej.
''' </summary>
Public Class Do26PPKLimitTesty

    <Fact>
    Sub Do_26_lat_w_miesiacu_przekroczenia_opodatkowana_jest_nadwyzka()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.rdbDo26.PerformClick()
                   ' Under-26 relief on 6000 gross leaves the advance at zero before the limit
                   ' dialog is used.
                   Assert.Equal("0", frm.lblZaliczka.Text)
                   ' Dialog frmNadwyzkaPrzychodu: wcześniejszy przychód zwolniony 83000
                   ZDialogami(Sub() frm.chbPrzekroczenieLimitu.Checked = True,
                              Sub(f)
                                  ' The handler receives the frmNadwyzkaPrzychodu shown when the
                                  ' box is checked, enters 83000 of earlier exempt income and
                                  ' confirms.
                                  Dim frmNadwyzka = DirectCast(f, frmNadwyzkaPrzychodu)
                                  frmNadwyzka.txtPrzychodZwolniony.Text = "83000"
                                  frmNadwyzka.btnZatwierdz.PerformClick()
                              End Sub)
                   ' 6000 + 83000 - 85528 = 3472; 3472 * 17% - 43,76 = 546,48
                   Assert.Equal(Zl("3 472"), frm.lblDochód.Text)
                   ' 546,48 rounds to 546. Net without tax would be 6000 - 822,60 - 465,97 =
                   ' 4711,43, and 4711,43 - 546 = 4165,43.
                   Assert.Equal("546", frm.lblZaliczka.Text)
                   Assert.Equal(Zl("4 165,43"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Bez_wczesniejszego_przychodu_limit_nie_jest_przekroczony()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.rdbDo26.PerformClick()
                   Dim lstKomunikaty As New List(Of String)
                   ZDialogami(Sub() frm.chbPrzekroczenieLimitu.Checked = True,
                              Sub(f)
                                  Dim frmNadwyzka = DirectCast(f, frmNadwyzkaPrzychodu)
                                  ' Wklejony tekst, który nie jest kwotą, liczy się jako 0
                                  frmNadwyzka.txtPrzychodZwolniony.Text = "abc"
                                  ' The inner ZDialogami collects the messages raised by the
                                  ' confirm click inside the outer dialog. The outer handler then
                                  ' closes the form with Zakończ.
                                  lstKomunikaty = ZDialogami(Sub() frmNadwyzka.btnZatwierdz.PerformClick())
                                  frmNadwyzka.BtnZakończ.PerformClick()
                              End Sub)
                   Assert.Contains("nie przekroczyła jeszcze progu", lstKomunikaty(0))
                   ' After the refusal the limit box is unchecked, so the relief stays whole and
                   ' the advance stays 0.
                   Assert.False(frm.chbPrzekroczenieLimitu.Checked)
                   Assert.Equal("0", frm.lblZaliczka.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PPK_obowiazkowe_dopisane_do_przychodu_i_dobrowolne()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   ' Answering Yes to the question adds the employer's PPK to taxable income.
                   Dim lstKomunikaty = ZDialogami(Sub() frm.chbPPK.Checked = True, Sub(f) f.DialogResult = DialogResult.Yes)
                   Assert.Contains("Czy dopisać kwotę PPK", lstKomunikaty(0))
                   ' Employee PPK is 2% of 6000 = 120,00 and employer PPK is 1.5% = 90,00. Taxable
                   ' income becomes 6000 + 90 - 822,60 - 250 = 5017,40, rounded to 5017.
                   Assert.Equal("120,00", frm.lblPPKPracownika.Text)
                   Assert.Equal("90,00", frm.txtPPK.Text)
                   ' 5017 * 17% - 43,76 - 401,25 = 407,88
                   Assert.Equal("408", frm.lblZaliczka.Text)
                   ' Employee PPK comes out of pay: 6000 - 822,60 - 465,97 - 408 - 120 = 4183,43.
                   Assert.Equal(Zl("4 183,43"), frm.txtNetto.Text)

                   frm.chbPPKDobrowolne.Checked = True
                   ' Voluntary rates add 0.5% for the employee and 1% for the employer, so both
                   ' reach 2.5% of 6000 = 150,00.
                   frm.numPPKPracownika.Value = 0.5D
                   frm.numPPKPracodawcy.Value = 1D
                   Assert.Equal("150,00", frm.lblPPKPracownika.Text)
                   Assert.Equal("150,00", frm.txtPPK.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PPK_bez_dopisania_do_przychodu()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   ZDialogami(Sub() frm.chbPPK.Checked = True, Sub(f) f.DialogResult = DialogResult.No)
                   ' With No, the 90,00 employer PPK is shown but not taxed. The advance stays 393
                   ' and net is 4318,43 - 120 = 4198,43.
                   Assert.Equal("90,00", frm.lblPPKPracodawcy.Text)
                   Assert.Equal("393", frm.lblZaliczka.Text)
                   Assert.Equal(Zl("4 198,43"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Limit_jeden_pracodawca_ogranicza_podstawe_do_reszty_limitu()
        WOknie(Sub(frm)
                   ' With no gross amount entered, the limit option is refused with a message and
                   ' its tab is not added.
                   Dim lstKomunikaty = ZDialogami(Sub() Kliknij(frm.chbOgraniczenie))
                   Assert.Contains("Wprowadź wartość wynagrodzenia brutto", lstKomunikaty(0))
                   Assert.False(frm.tabTab.TabPages.Contains(frm.tabOgraniczenie))

                   Wpisz(frm.txtBrutto, "10000")
                   Kliknij(frm.chbOgraniczenie)
                   ' Once gross is entered, checking the option adds the tab and selects it.
                   Assert.Same(frm.tabOgraniczenie, frm.tabTab.SelectedTab)
                   frm.rdbPracaJedna.PerformClick()
                   ' January and February already total 150000 against the 157770 annual limit.
                   ' Only 7770 of the 10000 gross is therefore left for the pension and disability
                   ' base.
                   frm.txtStyczeń.Text = "100000"
                   frm.txtLuty.Text = "50000"
                   ' 157770 - 150000 = 7770
                   Assert.Equal(Zl("7 770,00"), frm.lblLimit.Text)
                   Assert.Equal(Zl("7 770,00"), frm.lblPodstawER.Text)
                   Assert.Equal("! Ograniczone !", frm.lblOgraniczoneEmerytRent.Text)

                   ' Limit przekroczony już wcześniej: podstawa 0
                   frm.txtMarzec.Text = "10000"
                   ' March raises the earlier total to 160000, which is over the limit, so both
                   ' the base and the pension contribution drop to zero.
                   Assert.Equal("0,00", frm.lblPodstawER.Text)
                   Assert.Equal("0,00", frm.lblEmerytalne.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Limit_wielu_pracodawcow_dzieli_nadwyzke_proporcjonalnie()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "10000")
                   Kliknij(frm.chbOgraniczenie)
                   frm.rdbPracaWielu.PerformClick()
                   ' The all-employers total of 150000, plus this 10000 and the other employer's
                   ' 5000, gives 165000. That is 7230 over 157770.
                   frm.txtSumaWszystkichPracodawców.Text = "150000"
                   frm.txtPrzychódDrugiegoPracodawcy.Text = "5000"
                   ' nadwyżka 7230, udział 7230 * 10000 / 15000 = 4820, podstawa 5180
                   Assert.Equal(Zl("7 230,00"), frm.lblPrzekroczenieRóżnica.Text)
                   Assert.Equal(Zl("5 180,00"), frm.lblPodstawER.Text)

                   ' 100000 + 10000 stays under the limit, so the base is the whole 10000 again.
                   frm.txtPrzychódDrugiegoPracodawcy.Text = ""
                   frm.txtSumaWszystkichPracodawców.Text = "100000"
                   Assert.Equal(Zl("10 000,00"), frm.lblPodstawER.Text)
               End Sub)
    End Sub

End Class
