''' <summary>
''' Umowa zlecenie i o dzieło oraz szczególne statusy osób.
''' </summary>
Public Class UmowyTesty

    <Fact>
    Sub Zlecenie_i_dzielo_licza_koszty_procentem_przychodu()
        WOknie(Sub(frm)
                   frm.rdbCywilnoprawna.PerformClick()
                   Wpisz(frm.txtBrutto, "4000")
                   ' 20% z 4000 - 450,40 składek
                   Assert.Equal("709,92", frm.lblKUP.Text)
                   Assert.Equal("208", frm.lblZaliczka.Text)
                   ' Net is 4000 - 450,40 - 319,46 health - 208 = 3022,14.
                   Assert.Equal(Zl("3 022,14"), frm.txtNetto.Text)

                   frm.rdbODzielo.PerformClick()
                   Assert.Equal("0,00", frm.lblSumaSpolecznego.Text)
                   ' The contract for specific work carries no social contributions and costs of
                   ' 20% of 4000 = 800. Tax is 3200 * 17% = 544, and net is 4000 - 544 = 3456.
                   Assert.Equal("800,00", frm.lblKUP.Text)
                   Assert.Equal("544", frm.lblZaliczka.Text)
                   Assert.Equal(Zl("3 456,00"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Koszty_50_procent_i_rzeczywiste_nie_wieksze_od_przychodu()
        WOknie(Sub(frm)
                   frm.rdbODzielo.PerformClick()
                   Wpisz(frm.txtBrutto, "4000")
                   frm.rdbZamiejscowy.PerformClick()
                   ' With this contract, the commuting option gives costs of 50% of revenue, 2000.
                   Assert.Equal(Zl("2 000,00"), frm.lblKUP.Text)

                   frm.rdbBrak.PerformClick()
                   ' Choosing no standard costs enables entry of actual costs.
                   Assert.True(frm.txtKUPRzeczywiste.Enabled)
                   Dim lstKomunikaty = ZDialogami(Sub() frm.txtKUPRzeczywiste.Text = "4000,01")
                   Assert.Contains("nie może być większa od samego przychodu", lstKomunikaty(0))
                   Assert.Equal("", frm.txtKUPRzeczywiste.Text)
                   ' Actual costs may not exceed the 4000 revenue, so 4000,01 is refused, the
                   ' field is emptied and the cost falls to 0,00.
                   Assert.Equal("0,00", frm.lblKUP.Text)

                   frm.txtKUPRzeczywiste.Text = "1500"
                   Assert.Equal(Zl("1 500,00"), frm.lblKUP.Text)
                   ' With 1500 of actual costs, (4000 - 1500) * 17% = 425.
                   Assert.Equal("425", frm.lblZaliczka.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Rozliczenie_ryczaltowe_tylko_do_200_zl()
        WOknie(Sub(frm)
                   frm.rdbCywilnoprawna.PerformClick()
                   Wpisz(frm.txtBrutto, "200")
                   ' The lump-sum option is available at a gross of 200.
                   Assert.True(frm.chbRozliczenieRyczaltowe.Enabled)
                   Kliknij(frm.chbRozliczenieRyczaltowe)
                   Assert.True(frm.chbRozliczenieRyczaltowe.Checked)
                   ' Ryczałt 17% od całego przychodu, bez kosztów i bez odliczenia zdrowotnego
                   Assert.Equal("0,00", frm.lblKUP.Text)
                   Assert.Equal("200", frm.lblDochód.Text)
                   Assert.Equal("34", frm.lblZaliczka.Text)

                   Wpisz(frm.txtBrutto, "1")
                   ' After further typing into the gross field, the lump-sum option is both
                   ' unchecked and disabled.
                   Assert.False(frm.chbRozliczenieRyczaltowe.Checked)
                   Assert.False(frm.chbRozliczenieRyczaltowe.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub Czlonek_zarzadu_bez_skladek_spolecznych_i_kwoty_zmniejszajacej()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   Kliknij(frm.chbCzlonekZarzaduOgolne)
                   ' Board membership changes rdbPraca's caption to "powołanie" and drops social
                   ' and health contributions. Only the 250 cost remains, leaving 5750 taxable.
                   Assert.Equal("powołanie", frm.rdbPraca.Text)
                   Assert.Equal("0,00", frm.lblSumaSpolecznego.Text)
                   Assert.Equal("0,00", frm.lblZdrowotne.Text)
                   ' 5750 * 17% = 977,50
                   Assert.Equal("978", frm.lblZaliczka.Text)
                   ' Net is gross less only the tax: 6000 - 978 = 5022.
                   Assert.Equal(Zl("5 022,00"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Student_ryczalt_zarzadu_i_kontrakt()
        WOknie(Sub(frm)
                   ' Student do 26 lat na zleceniu: bez składek i bez podatku
                   frm.rdbCywilnoprawna.PerformClick()
                   Wpisz(frm.txtBrutto, "3000")
                   Kliknij(frm.chbStudent)
                   ' The student option also selects the under-26 relief.
                   Assert.True(frm.rdbDo26.Checked)
                   Assert.Equal("0,00", frm.lblSumaSpolecznego.Text)
                   Assert.Equal("0", frm.lblZaliczka.Text)
                   Assert.Equal(Zl("3 000,00"), frm.txtNetto.Text)
                   Kliknij(frm.chbStudent)

                   ' Członek zarządu na ryczałcie: tylko do 200 zł, ryczałt włączony na stałe
                   frm.rdbPraca.PerformClick()
                   frm.txtBrutto.Clear()
                   Wpisz(frm.txtBrutto, "200")
                   Kliknij(frm.chbCzlonekZarzaduRyczalt)
                   ' The board lump sum forces the lump-sum option on and disables it. Tax is 200
                   ' * 17% = 34, and with no health contribution net is 166.
                   Assert.True(frm.chbRozliczenieRyczaltowe.Checked)
                   Assert.False(frm.chbRozliczenieRyczaltowe.Enabled)
                   Assert.Equal("34", frm.lblZaliczka.Text)
                   Assert.Equal("166,00", frm.txtNetto.Text)
                   Kliknij(frm.chbCzlonekZarzaduRyczalt)

                   ' Kontrakt menedżerski: składki zostają, bez kwoty zmniejszającej i PPK
                   frm.txtBrutto.Clear()
                   Wpisz(frm.txtBrutto, "6000")
                   Kliknij(frm.chbKontraktMenedzerski)
                   ' The manager contract changes the caption to "kontrakt" and disables PPK,
                   ' while social contributions stay at 822,60. Tax is 4927 * 17% - 401,25 =
                   ' 436,34, rounded to 436, without the 43,76 reduction.
                   Assert.Equal("kontrakt", frm.rdbPraca.Text)
                   Assert.False(frm.chbPPK.Enabled)
                   Assert.Equal("822,60", frm.lblSumaSpolecznego.Text)
                   Assert.Equal("436", frm.lblZaliczka.Text)
               End Sub)
    End Sub

End Class
