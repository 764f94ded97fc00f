''' <summary>
''' Okna otwierane z okna głównego: niepełny miesiąc, netto do brutto, wydruk listy płac.
''' </summary>
Public Class DialogiTesty

    <Fact>
    Sub Niepelny_miesiac_wpisuje_wynagrodzenie_proporcjonalne()
        WOknie(Sub(frm)
                   ' Choosing the partial-month option opens frmMiesiac. The asserts below expect
                   ' that form to be visible with the year 2021 already filled in.
                   frm.rdbNiepelny.PerformClick()
                   Dim frmMiesiac = Formularze.frmMiesiac
                   Assert.True(frmMiesiac.Visible)
                   Assert.Equal("2021", frmMiesiac.txtRok.Text)
                   ' Kwiecień 2021: 168 godzin; 5000 - 5000 / 168 * 42 = 3750
                   frmMiesiac.cmbMiesiąc.SelectedIndex = 3
                   ' Index 3 is April, and its 168 working hours appear without typing. 126 worked
                   ' hours leave 42 unpaid, so 5000 - 5000 / 168 * 42 = 5000 - 1250 = 3750.
                   Assert.Equal("168", frmMiesiac.txtLiczbaGodzinDoPrzepracowania.Text)
                   Wpisz(frmMiesiac.txtIlośćGodzinPrzepracowanych, "126")
                   Wpisz(frmMiesiac.txtWynagrodzenieStałe, "5000")
                   Assert.Equal(Zl("3 750,00"), frmMiesiac.txtWynagrodzenieNiepełne.Text)
                   ' Confirming hides the dialog and moves 3750 into the main window's gross
                   ' field, where the net is then recalculated.
                   frmMiesiac.btnZatwierdz.PerformClick()
                   Assert.False(frmMiesiac.Visible)
                   Assert.Equal(Zl("3 750,00"), frm.txtBrutto.Text)
                   Assert.Equal(Zl("2 731,64"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Niepelny_miesiac_odrzuca_nadmiar_godzin_i_brak_danych()
        WOknie(Sub(frm)
                   frm.rdbNiepelny.PerformClick()
                   Dim frmMiesiac = Formularze.frmMiesiac
                   ' Styczeń 2021 ma 152 godziny
                   Dim lstKomunikaty = ZDialogami(Sub() Wpisz(frmMiesiac.txtIlośćGodzinPrzepracowanych, "153"))
                   ' January's 152 hours is the ceiling, so 153 brings a message and the field is
                   ' emptied rather than cut down.
                   Assert.Contains("nie może być większa", lstKomunikaty(0))
                   Assert.Equal("", frmMiesiac.txtIlośćGodzinPrzepracowanych.Text)
                   ' Godziny są liczbą całkowitą: separator nie wchodzi do pola
                   Wpisz(frmMiesiac.txtIlośćGodzinPrzepracowanych, "12,5")
                   Assert.Equal("125", frmMiesiac.txtIlośćGodzinPrzepracowanych.Text)

                   ' Hours are entered but fixed pay is still missing, so confirmation is refused
                   ' with a message and the dialog stays open.
                   lstKomunikaty = ZDialogami(Sub() frmMiesiac.btnZatwierdz.PerformClick())
                   Assert.Contains("Wprowadź pełne dane", lstKomunikaty(0))
                   Assert.True(frmMiesiac.Visible)

                   ' Anuluj wraca do pełnego miesiąca
                   frmMiesiac.BtnZakończ.PerformClick()
                   ' Cancelling the dialog also switches the main window back to the full-month
                   ' option.
                   Assert.True(frm.rdbPelen.Checked)
               End Sub)
    End Sub

    <Fact>
    Sub Netto_do_brutto_znajduje_wynagrodzenie_brutto()
        WOknie(Sub(frm)
                   ' The handler fills the single text box of the net-amount input window with
                   ' 4318,43 and closes it with OK. The first recorded entry is that window's
                   ' title.
                   Dim lstOkna = ZDialogami(Sub() frm.btnNettoToBrutto.PerformClick(),
                                            Sub(f)
                                                f.Controls.OfType(Of TextBox)().Single().Text = "4318,43"
                                                f.DialogResult = DialogResult.OK
                                            End Sub)
                   Assert.Equal("Wynagrodzenie netto", lstOkna(0))
                   ' 4318,43 is the net that 6000 gross yields in PracaTesty, so the search has to
                   ' land exactly on 6000.
                   Assert.Equal(Zl("6 000,00"), frm.txtBrutto.Text)
                   Assert.Equal(Zl("4 318,43"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Netto_do_brutto_odrzuca_niepoprawna_kwote()
        WOknie(Sub(frm)
                   For Each strNetto In {"abc", "-5", "250000,01"}
                       Dim lstOkna = ZDialogami(Sub() frm.btnNettoToBrutto.PerformClick(),
                                                Sub(f)
                                                    ' The same handler closes every dialog raised during
                                                    ' the click. The guard lets it also dismiss the
                                                    ' second dialog, which has no text box.
                                                    If f.Controls.OfType(Of TextBox)().Any() Then f.Controls.OfType(Of TextBox)().Single().Text = strNetto
                                                    f.DialogResult = DialogResult.OK
                                                End Sub)
                       ' Text, a negative amount and one grosz above 250000 each produce two
                       ' windows (the input window and one more). The main window's amounts stay
                       ' empty or zero after each.
                       Assert.Equal(2, lstOkna.Count)
                       Assert.Equal("", frm.txtBrutto.Text)
                       Assert.Equal("0,00", frm.txtNetto.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Wydruk_LP_pokazuje_liste_plac_biezacego_wyliczenia()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.btnWydruk.PerformClick()
                   Dim frmWydruk = Formularze.frmWydruk
                   Assert.True(frmWydruk.Visible)
                   ' The printout repeats the main window's results for 6000: net 4318,43, advance
                   ' 393,00 and employer total 7228,80.
                   Assert.Equal(Zl("4 318,43"), frmWydruk.lblNetto.Text)
                   Assert.Equal("393,00", frmWydruk.lblZaliczka.Text)
                   Assert.Equal(Zl("7 228,80"), frmWydruk.lblKosztyRazem.Text)

                   ' Po Zamknij kolejny wydruk pokazuje nowe wyliczenie
                   frmWydruk.btnZamknij.PerformClick()
                   ' Clearing first makes the field hold only 5000 before the next printout is
                   ' requested.
                   frm.txtBrutto.Clear()
                   Wpisz(frm.txtBrutto, "5000")
                   frm.btnWydruk.PerformClick()
                   ' A printout opened after Zamknij shows the new 5000 calculation, not the
                   ' earlier 6000 one.
                   Assert.Equal(Zl("5 000,00"), Formularze.frmWydruk.lblBrutto.Text)
               End Sub)
    End Sub

End Class
