''' <summary>
''' Sprawdzenie zwolnienia z FP i FGŚP w oknie frmFundusze.
''' </summary>
Public Class FunduszeTesty

    ''' <summary>
    ''' Types a PESEL into frmFundusze and confirms it with OK. Each test calls it only after
    ''' opening the window from the Pracodawca tab.
    ''' </summary>
    Private Sub Pesel(frmFundusze As frmFundusze, strPesel As String)
        frmFundusze.txtPesel.Text = strPesel
        frmFundusze.BtnOK.PerformClick()
    End Sub

    <Fact>
    Sub Sprawdz_z_PESEL_ustala_zwolnienie_i_funduszy_w_oknie_glownym()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.tabTab.SelectedTab = frm.tabPracodawca
                   ' The check button sits on the Pracodawca tab, which is selected first.
                   frm.btnSprawdzFundusze.PerformClick()
                   Dim frmFundusze = Formularze.frmFundusze
                   ' Kobieta urodzona 15 marca 1960: ukończone 55 lat
                   Pesel(frmFundusze, "60031501248")
                   ' The window derives the birth date and sex from the number and judges the
                   ' Labour Fund by age on the calculation date.
                   Assert.Equal("15 marca 1960 r.", frmFundusze.LblDataUrodzenia.Text)
                   Assert.Equal("Kobieta", frmFundusze.LblPłeć.Text)
                   Assert.Equal("brak", frmFundusze.LblFunduszPracy.Text)
                   ' The exemption unchecks the main window's Labour Fund option, so both funds
                   ' show 0,00 there.
                   Assert.False(frm.chbFunduszPracy.Checked)
                   Assert.Equal("0,00", frm.lblFunduszPracy.Text)
                   Assert.Equal("0,00", frm.lblFGŚP.Text)

                   ' Mężczyzna urodzony w 1990: fundusze naliczane
                   Pesel(frmFundusze, "90051501257")
                   Assert.Equal("Mężczyzna", frmFundusze.LblPłeć.Text)
                   Assert.Equal("naliczany", frmFundusze.LblFunduszPracy.Text)
                   ' Once the fund is charged again, the main window shows 2.45% of 6000 = 147,00.
                   Assert.Equal("147,00", frm.lblFunduszPracy.Text)

                   ' btnPowrót hides the window rather than leaving it open.
                   frmFundusze.btnPowrót.PerformClick()
                   Assert.False(frmFundusze.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub PESEL_z_lat_2000_i_odrzucane_numery()
        WOknie(Sub(frm)
                   frm.tabTab.SelectedTab = frm.tabPracodawca
                   frm.btnSprawdzFundusze.PerformClick()
                   Dim frmFundusze = Formularze.frmFundusze
                   ' Miesiąc + 20 oznacza rok 20XX
                   Pesel(frmFundusze, "05250112346")
                   Assert.Equal("01 maja 2005 r.", frmFundusze.LblDataUrodzenia.Text)

                   ' Data wyliczenia przed urodzeniem: taka osoba się jeszcze nie urodziła
                   Dim lstUrodzenie = ZDialogami(Sub() frmFundusze.dtpWyliczenie.Value = New Date(2005, 3, 1))
                   Assert.Contains("jeszcze nie urodziła", lstUrodzenie(0))
                   Assert.Equal("", frmFundusze.txtPesel.Text)

                   ' The four rejected numbers include a ten-digit one and one containing letters.
                   ' Each gives exactly one message and empties both the field and the birth date.
                   For Each strPesel In {"85023012345", "99250112345", "8502301234", "ab010112345"}
                       Dim lstKomunikaty = ZDialogami(Sub() Pesel(frmFundusze, strPesel))
                       Assert.Single(lstKomunikaty)
                       Assert.Equal("", frmFundusze.txtPesel.Text)
                       Assert.Equal("", frmFundusze.LblDataUrodzenia.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Zwolnienie_55_lat_od_nastepnego_miesiaca_chyba_ze_urodziny_pierwszego()
        WOknie(Sub(frm)
                   frm.tabTab.SelectedTab = frm.tabPracodawca
                   frm.btnSprawdzFundusze.PerformClick()
                   Dim frmFundusze = Formularze.frmFundusze
                   Pesel(frmFundusze, "60031501248")
                   ' With a birthday on 15 March, the exemption starts on the first day of the
                   ' next month, 1 April 2015. On 20 March the fund is still charged, and from 2
                   ' April it is not.
                   frmFundusze.dtpWyliczenie.Value = New Date(2015, 3, 20)
                   Assert.Equal("naliczany", frmFundusze.LblFunduszPracy.Text)
                   Assert.Equal("od:  " & New Date(2015, 4, 1).ToShortDateString(), frmFundusze.lblOd.Text)
                   frmFundusze.dtpWyliczenie.Value = New Date(2015, 4, 2)
                   Assert.Equal("brak", frmFundusze.LblFunduszPracy.Text)

                   ' A birthday on the 1st makes the exemption start that same day, 1 March 2015.
                   Pesel(frmFundusze, "60030101248")
                   frmFundusze.dtpWyliczenie.Value = New Date(2015, 3, 5)
                   Assert.Equal("brak", frmFundusze.LblFunduszPracy.Text)
                   Assert.Equal("od:  " & New Date(2015, 3, 1).ToShortDateString(), frmFundusze.lblOd.Text)

                   ' Urodziny 31 stycznia: zwolnienie od 1 lutego, dla kobiety i dla mężczyzny
                   Pesel(frmFundusze, "70013101248")
                   frmFundusze.dtpWyliczenie.Value = New Date(2025, 2, 10)
                   Assert.Equal("od:  " & New Date(2025, 2, 1).ToShortDateString(), frmFundusze.lblOd.Text)
                   ' The man's birth year is five years earlier than the woman's, yet his start
                   ' date is also 1 February 2025, so his age threshold is five years higher.
                   Pesel(frmFundusze, "65013101257")
                   Assert.Equal("od:  " & New Date(2025, 2, 1).ToShortDateString(), frmFundusze.lblOd.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Kryteria_zwolnienia_podaja_okres()
        WOknie(Sub(frm)
                   frm.tabTab.SelectedTab = frm.tabPracodawca
                   frm.btnSprawdzFundusze.PerformClick()
                   Dim frmFundusze = Formularze.frmFundusze
                   Pesel(frmFundusze, "90051501257")
                   frmFundusze.dtpWyliczenie.Value = New Date(2021, 3, 10)

                   ' Powrót z urlopu: 36 miesięcy od następnego miesiąca
                   Kliknij(frmFundusze.chbUrlop)
                   Assert.Equal("od początku kwietnia 2021 r.", frmFundusze.lblOd.Text)
                   Assert.Equal("do końca marca 2024 r.", frmFundusze.lblDo.Text)
                   ' Clicking again clears the criterion before the next one is tried.
                   Kliknij(frmFundusze.chbUrlop)

                   ' Zatrudniony z UP w wieku 50+ i bezrobotny przed 30: 30-latek się nie kwalifikuje
                   Kliknij(frmFundusze.chbZatrudnienieUP)
                   Assert.Equal("nie dotyczy", frmFundusze.lblOd.Text)
                   Kliknij(frmFundusze.chbZatrudnienieUP)
                   Kliknij(frmFundusze.chbBezrobotna)
                   Assert.Equal("nie dotyczy", frmFundusze.lblOd.Text)

                   ' Skierowany bezrobotny 25-latek: 12 miesięcy
                   Pesel(frmFundusze, "95051501251")
                   ' For the 25-year-old, twelve months run from April 2021 to the end of March
                   ' 2022.
                   Assert.Equal("od początku kwietnia 2021 r.", frmFundusze.lblOd.Text)
                   Assert.Equal("do końca marca 2022 r.", frmFundusze.lblDo.Text)

                   ' Data przed 27 maja 2014 odznacza kryterium; kolejny PESEL liczy się już bez niego
                   Dim lstKomunikaty = ZDialogami(Sub() frmFundusze.dtpWyliczenie.Value = New Date(2013, 3, 10))
                   Assert.Contains("27 maja 2014", lstKomunikaty(0))
                   Assert.False(frmFundusze.chbBezrobotna.Checked)
                   ' With the criterion cleared, re-entering the same PESEL raises no message and
                   ' the number stays in the field.
                   Assert.Empty(ZDialogami(Sub() Pesel(frmFundusze, "95051501251")))
                   Assert.Equal("95051501251", frmFundusze.txtPesel.Text)
               End Sub)
    End Sub

End Class
