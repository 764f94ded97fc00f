''' <summary>
''' Zakładki Pracodawca i Symulacja roczna okna głównego.
''' </summary>
Public Class PracodawcaSymulacjaTesty

    <Fact>
    Sub Pracodawca_skladki_fundusze_i_koszty_razem()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.tabTab.SelectedTab = frm.tabPracodawca
                   ' On 6000 gross the employer pays 9.76% pension, 6.5% disability, 1.67%
                   ' accident, 2.45% Labour Fund and 0.1% FGŚP. The total is 6000 + 1228,80 =
                   ' 7228,80.
                   Assert.Equal("585,60", frm.lblEmerytalnePracod.Text)
                   Assert.Equal("390,00", frm.lblRentowePracod.Text)
                   Assert.Equal("100,20", frm.lblWypadkowe.Text)
                   Assert.Equal("147,00", frm.lblFunduszPracy.Text)
                   Assert.Equal("6,00", frm.lblFGŚP.Text)
                   Assert.Equal(Zl("7 228,80"), frm.lblKosztyRazem.Text)

                   ' Clicking FEP changes the box caption to TAK and adds 1.5% of 6000 = 90,00.
                   Kliknij(frm.chbFEP)
                   Assert.Equal("TAK", frm.chbFEP.Text)
                   Assert.Equal("90,00", frm.lblFunduszFEP.Text)

                   frm.nmrStopa.Value = 1
                   Assert.Equal("Ubezpieczenie wypadkowe 1 %", frm.lblWypadkoweTekst.Text)
                   ' An accident rate of 1% gives 60,00, which is 40,20 less than at 1.67%.
                   Assert.Equal("60,00", frm.lblWypadkowe.Text)

                   Kliknij(frm.chbFunduszPracy)
                   Assert.Equal("NIE", frm.chbFunduszPracy.Text)
                   Assert.Equal("0,00", frm.lblFunduszPracy.Text)
                   ' The total is 7228,80 + 90 FEP - 40,20 accident - 147 Labour Fund = 7131,60.
                   Assert.Equal(Zl("7 131,60"), frm.lblKosztyRazem.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Symulacja_roczna_pelny_rok_i_zakres_miesiecy()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.tabTab.SelectedTab = frm.tabSymulacja
                   ' A full year is twelve times the monthly figures: 12 * 4318,43 = 51821,16, 12
                   ' * 393 = 4716 and 12 * 7228,80 = 86745,60.
                   Assert.Equal(Zl("72 000,00"), frm.txtBruttoRazem.Text)
                   Assert.Equal(Zl("51 821,16"), frm.txtNettoRazem.Text)
                   Assert.Equal(Zl("4 716,00"), frm.txtPITRazem.Text)
                   Assert.Equal(Zl("86 745,60"), frm.txtRazemKosztyPracodawcy.Text)

                   ' Marzec - maj: miesiące poza zakresem mają 0,00, sumy liczą dwanaście wierszy
                   frm.rdbMiesiące.PerformClick()
                   ' Indices 2 to 4 are March to May, so three months of 6000 give 18000. txtB1
                   ' lies outside the range and txtB4 inside.
                   frm.cmbOd.SelectedIndex = 2
                   frm.cmbDo.SelectedIndex = 4
                   Assert.Equal("0,00", frm.txtB1.Text)
                   Assert.Equal(Zl("6 000,00"), frm.txtB4.Text)
                   Assert.Equal(Zl("18 000,00"), frm.txtBruttoRazem.Text)

                   ' Początek po końcu przesuwa koniec zakresu
                   frm.cmbOd.SelectedIndex = 6
                   Assert.Equal(6, frm.cmbDo.SelectedIndex)
                   Assert.Equal(Zl("6 000,00"), frm.txtBruttoRazem.Text)

                   ' Grosze brutto zostają w tabeli i w sumach
                   frm.txtBrutto.Text = "4999,50"
                   ' Only July is in range now, so its row and the total both carry 4999,50.
                   Assert.Equal(Zl("4 999,50"), frm.txtB7.Text)
                   Assert.Equal(Zl("4 999,50"), frm.txtBruttoRazem.Text)
               End Sub)
    End Sub

End Class
