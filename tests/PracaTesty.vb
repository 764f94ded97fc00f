''' <summary>
''' Start programu i umowa o pracę w oknie głównym.
''' </summary>
Public Class PracaTesty

    <Fact>
    Sub Start_otwiera_okno_glowne_z_rokiem_2021()
        WOknie(Sub(frm)
                   ' The main form has to be the first entry in Application.OpenForms, and the
                   ' year list starts on 2021.
                   Assert.True(frm.Visible)
                   Assert.Same(frm, Application.OpenForms(0))
                   Assert.Equal("2021", frm.cmbRok.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Umowa_o_prace_6000_daje_netto_i_zaliczke()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   ' Employee social contributions are 13.71% of 6000 = 822,60, and health is 9%
                   ' of 5177,40 = 465,97. Taxable income is 4927; 4927 * 17% - 43,76 - 401,25 =
                   ' 392,58, rounded to 393. Net is 6000 - 822,60 - 465,97 - 393 = 4318,43.
                   Assert.Equal(Zl("4 318,43"), frm.txtNetto.Text)
                   Assert.Equal("393", frm.lblZaliczka.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Koszty_stawka_i_rok_zmieniaja_podatek()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   frm.rdbZamiejscowy.PerformClick()
                   ' Commuting costs are 300 instead of 250: 6000 - 822,60 - 300 = 4877,40,
                   ' rounded to 4877.
                   Assert.Equal("300,00", frm.lblKUP.Text)
                   Assert.Equal(Zl("4 877"), frm.lblDochód.Text)
                   frm.rdbBrak.PerformClick()
                   Assert.Equal("0,00", frm.lblKUP.Text)
                   ' Returning to local costs restores the 4927 taxable base used in the 32% case
                   ' below.
                   frm.rdbMiejscowy.PerformClick()

                   ' 32% bez kwoty zmniejszającej: 4927 * 0,32 = 1576,64 - 401,25 = 1175,39
                   frm.rdbStawka32.PerformClick()
                   ' Choosing the 32% rate clears the reducing-amount box.
                   Assert.False(frm.chbKwotaZmniejszająca.Checked)
                   Assert.Equal(Zl("1 175"), frm.lblZaliczka.Text)
                   frm.rdbStawka17.PerformClick()
                   ' Switching back to 17% gives 393 again, so the reducing amount is applied once
                   ' more.
                   Assert.Equal("393", frm.lblZaliczka.Text)

                   ' Rok 2020 ma inny limit roczny podstawy, co widać przy ograniczeniu
                   frm.cmbRok.SelectedIndex = 1
                   Kliknij(frm.chbOgraniczenie)
                   Assert.Equal(Zl("156 810,00"), frm.lblLimitRoczny.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Chorobowe_dodatkowy_ZUS_i_przychod_wchodza_do_podstaw()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   ' Wynagrodzenie chorobowe: bez składek społecznych, ale w zdrowotnym, PIT i netto
                   Kliknij(frm.txtWynagrodzenieChorobowe)
                   Wpisz(frm.txtWynagrodzenieChorobowe, "1000")
                   Assert.Equal(Zl("6 000,00"), frm.lblPodstawER.Text)
                   ' Sick pay adds 1000 to the health base (5177,40 becomes 6177,40) and to
                   ' taxable income (5927), while the pension base stays 6000.
                   Assert.Equal(Zl("6 177,40"), frm.lblPodstawaZdrowotnego.Text)
                   Assert.Equal(Zl("5 927"), frm.lblDochód.Text)
                   ' Each section empties its field so that the next one starts again from plain
                   ' 6000.
                   frm.txtWynagrodzenieChorobowe.Text = ""

                   ' Dodatkowa podstawa ZUS: składki i PIT rosną, do wypłaty nie wchodzi
                   Kliknij(frm.txtDodatkowyZUS)
                   Wpisz(frm.txtDodatkowyZUS, "1000")
                   Assert.Equal(Zl("7 000,00"), frm.lblPodstawER.Text)
                   ' An extra ZUS base of 1000 raises social contributions to 959,70, so taxable
                   ' income is 7000 - 959,70 - 250 = 5790,30, rounded to 5790.
                   Assert.Equal(Zl("5 790"), frm.lblDochód.Text)
                   frm.txtDodatkowyZUS.Text = ""

                   ' Dodatkowy przychód: tylko do PIT
                   Kliknij(frm.txtDodatkowyPrzychod)
                   Wpisz(frm.txtDodatkowyPrzychod, "1000")
                   Assert.Equal(Zl("6 000,00"), frm.lblPodstawER.Text)
                   Assert.Equal(Zl("5 927"), frm.lblDochód.Text)
                   ' Extra income raises only taxable income to 5927: 5927 * 17% - 43,76 - 401,25
                   ' gives 563, which is 170 more than 393. Net is therefore 4318,43 - 170 =
                   ' 4148,43.
                   Assert.Equal(Zl("4 148,43"), frm.txtNetto.Text)

                   ' Powrót na zakładkę Pracownik stawia kursor w wynagrodzeniu zasadniczym
                   frm.tabTab.SelectedTab = frm.tabPracodawca
                   frm.tabTab.SelectedTab = frm.tabPracownik
                   Assert.True(frm.txtBrutto.Focused)
               End Sub)
    End Sub

    <Fact>
    Sub Kwoty_ponad_limit_programu_sa_odrzucane()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, "6000")
                   Dim lstKomunikaty = ZDialogami(Sub() frm.txtBrutto.Text = "500001")
                   ' 500001 is over the program's gross ceiling, so a message states that ceiling
                   ' and the field is emptied.
                   Assert.Contains("500.000,00", lstKomunikaty(0))
                   Assert.Equal("", frm.txtBrutto.Text)

                   Wpisz(frm.txtBrutto, "6000")
                   lstKomunikaty = ZDialogami(Sub() frm.txtDodatkowyZUS.Text = "50001")
                   Assert.Contains("50.000,00", lstKomunikaty(0))
                   ' The rejected extra ZUS base leaves the base and the net exactly as for 6000
                   ' alone.
                   Assert.Equal(Zl("6 000,00"), frm.lblPodstawER.Text)
                   Assert.Equal(Zl("4 318,43"), frm.txtNetto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Ikony_informacji_pokazuja_objasnienia()
        WOknie(Sub(frm)
                   For Each pic In {frm.picZUS, frm.picDodatkowyPrzychod, frm.picPPK, frm.picChorobowe}
                       Dim lstKomunikaty = ZDialogami(Sub() Kliknij(pic))
                       ' Each of the four icons has to produce exactly one message, beginning with
                       ' "Objaśnienie:".
                       Assert.Single(lstKomunikaty)
                       Assert.StartsWith("Objaśnienie:", lstKomunikaty(0))
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Pole_kwoty_przyjmuje_jeden_separator_i_dwa_miejsca_po_nim()
        WOknie(Sub(frm)
                   Wpisz(frm.txtBrutto, ",12a.3,456")
                   ' Of ",12a.3,456" only 1, 2, 3, 4 and one separator where the dot was typed
                   ' remain. The letter, the leading comma, the second separator and digits past
                   ' two decimals are not kept.
                   Assert.Equal("12,34", frm.txtBrutto.Text)
                   frm.txtBrutto.Clear()
                   Wpisz(frm.txtBrutto, "05")
                   ' After a leading zero, a further digit is not accepted.
                   Assert.Equal("0", frm.txtBrutto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Wstaw_min_wpisuje_placę_minimalną_roku()
        WOknie(Sub(frm)
                   frm.btnMinimum.PerformClick()
                   ' The 2021 minimum wage is 2800. After switching to index 1, the same button
                   ' inserts 2600.
                   Assert.Equal(Zl("2 800,00"), frm.txtBrutto.Text)
                   frm.cmbRok.SelectedIndex = 1
                   frm.btnMinimum.PerformClick()
                   Assert.Equal(Zl("2 600,00"), frm.txtBrutto.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' "Zakończ" wykonuje End, które kończy cały proces, więc przycisk jest klikany w procesie
    ''' potomnym: powłoce csharp z Mono, uruchomionej w katalogu programu.
    ''' </summary>
    <Fact>
    Sub Zakoncz_konczy_program_kodem_zero()
        ' The child process runs in the test output directory, where the program's exe file lies.
        Dim strKatalog = AppDomain.CurrentDomain.BaseDirectory
        Dim strSkrypt = IO.Path.Combine(IO.Path.GetTempPath(), "zakoncz.cs")
        ' The script creates the main form by reflection, shows it and prints a marker. It then
        ' clicks BtnZakończ and prints a second marker only if the click returns.
        IO.File.WriteAllText(strSkrypt,
            "using System.Windows.Forms;" & vbLf &
            "var f = (Form)Activator.CreateInstance(System.Reflection.Assembly.LoadFrom(""Kalkulatorwynagrodze.exe"").GetType(""Kalkulator_wynagrodzeń.frmKalkulatorWynagrodzeń""));" & vbLf &
            "f.Show(); Application.DoEvents(); Console.WriteLine(""PRZED_KLIKNIECIEM"");" & vbLf &
            "((Button)f.Controls.Find(""BtnZakończ"", true)[0]).PerformClick();" & vbLf &
            "Console.WriteLine(""PO_KLIKNIECIU"");" & vbLf)
        Dim psi As New ProcessStartInfo("csharp", "-r:Kalkulatorwynagrodze.exe -r:System.Windows.Forms """ & strSkrypt & """") With {
            .WorkingDirectory = strKatalog, .UseShellExecute = False,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        ' MONO_PATH lets the child resolve the program's assemblies from the same directory.
        psi.EnvironmentVariables("MONO_PATH") = strKatalog
        Using proc = Process.Start(psi)
            ' Both streams are read asynchronously before waiting, so a full pipe cannot block the
            ' child. The wait is capped at 60 seconds, after which the child is killed.
            Dim zadWyjscie = proc.StandardOutput.ReadToEndAsync()
            Dim zadBledy = proc.StandardError.ReadToEndAsync()
            If Not proc.WaitForExit(60000) Then
                proc.Kill()
                Throw New TimeoutException("Zakończ nie zakończył programu")
            End If
            Dim strWyjscie = zadWyjscie.Result & zadBledy.Result
            ' Exit code 0 with the first marker but not the second shows that End ended the
            ' process inside the click. Neither stream may contain exception or error text.
            Assert.Equal(0, proc.ExitCode)
            Assert.Contains("PRZED_KLIKNIECIEM", strWyjscie)
            Assert.DoesNotContain("PO_KLIKNIECIU", strWyjscie)
            Assert.DoesNotContain("Exception", strWyjscie)
            Assert.DoesNotContain("error", strWyjscie)
        End Using
    End Sub

End Class
