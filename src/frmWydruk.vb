''' <summary>
''' Lista płac bieżącego wyliczenia: kwoty, które Wylicz zostawia w module Zmienne, razem z nazwą
''' pracownika i pracodawcy. "Drukuj" drukuje ją na drukarce wybranej przez użytkownika.
''' </summary>
Public Class frmWydruk

    ''' <summary>
    ''' Kwoty są odczytywane przy każdym otwarciu, więc po Zamknij kolejny "Wydruk LP" pokazuje
    ''' wyliczenie zrobione w międzyczasie.
    ''' </summary>
    Private Sub frmWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Nazwy zapamiętane z poprzedniego wydruku
        txtPracownik.Text = strPracownik
        txtPracodawca.Text = strPracodawca

        'Pracownik
        lblBrutto.Text = Format(dblBrutto, "n2")
        lblWynagrodzenieChorobowe.Text = Format(dblWynagrodzenieChorobowe, "n2")
        lblEmerytalne.Text = Format(dblUbezpieczenieEmerytalne, "n2")
        lblRentowe.Text = Format(dblUbezpieczenieRentowe, "n2")
        lblChorobowe.Text = Format(dblUbezpieczenieChorobowe, "n2")
        lblZdrowotne.Text = Format(dblUbezpieczenieZdrowotne, "n2")
        lblKUP.Text = Format(dblKwotaKUP, "n2")
        lblDochód.Text = Format(dblDochod, "n2")
        lblZaliczka.Text = Format(dblPDOFDoZaplaty, "n2")
        lblPPKPracownika.Text = Format(dblPPKPracownika, "n2")
        lblNetto.Text = Format(dblNetto, "n2")

        'Pracodawca - łączne koszty przepisane z okna głównego, gdzie liczy je Wylicz
        lblEmerytalnePracod.Text = Format(dblUbezpieczenieEmerytalnePr, "n2")
        lblRentowePracod.Text = Format(dblUbezpieczenieRentowePr, "n2")
        lblWypadkowe.Text = Format(dblUbezpieczenieWypadkowe, "n2")
        lblFunduszPracy.Text = Format(dblFunduszPracy, "n2")
        lblFGŚP.Text = Format(dblFGSP, "n2")
        lblFunduszFEP.Text = Format(dblFEP, "n2")
        lblPPKPracodawcy.Text = Format(dblPPKPracodawcy, "n2")
        lblKosztyRazem.Text = frmKalkulatorWynagrodzeń.lblKosztyRazem.Text
    End Sub

    Private Sub txtPracownik_TextChanged(sender As Object, e As EventArgs) Handles txtPracownik.TextChanged
        strPracownik = txtPracownik.Text
    End Sub

    Private Sub txtPracodawca_TextChanged(sender As Object, e As EventArgs) Handles txtPracodawca.TextChanged
        strPracodawca = txtPracodawca.Text
    End Sub

    Private Sub btnDrukuj_Click(sender As Object, e As EventArgs) Handles btnDrukuj.Click
        'Wybór drukarki, a po OK wydruk
        dlgDrukarka.Document = pdListaPlac
        If dlgDrukarka.ShowDialog() = DialogResult.OK Then
            pdListaPlac.Print()
        End If
    End Sub

    ''' <summary>
    ''' Jedna strona: tytuł, nazwy, a pod nimi wiersze tblLista w kolejności z okna, opis z lewej i
    ''' kwota wyrównana do prawej.
    ''' </summary>
    Private Sub pdListaPlac_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles pdListaPlac.PrintPage
        Dim fntTytuł As New Font(Me.Font.FontFamily, 14, FontStyle.Bold)
        Dim fntTekst As New Font(Me.Font.FontFamily, 10)
        Dim sfKwota As New StringFormat With {.Alignment = StringAlignment.Far}
        Dim intX As Integer = e.MarginBounds.Left
        Dim intY As Integer = e.MarginBounds.Top

        e.Graphics.DrawString("Lista płac", fntTytuł, Brushes.Black, intX, intY)
        intY += 40
        e.Graphics.DrawString("Pracownik: " & txtPracownik.Text, fntTekst, Brushes.Black, intX, intY)
        intY += 20
        e.Graphics.DrawString("Pracodawca: " & txtPracodawca.Text, fntTekst, Brushes.Black, intX, intY)
        intY += 40

        For intWiersz As Integer = 0 To tblLista.RowCount - 1
            Dim ctlOpis As Control = tblLista.GetControlFromPosition(0, intWiersz)
            Dim ctlKwota As Control = tblLista.GetControlFromPosition(1, intWiersz)
            e.Graphics.DrawString(ctlOpis.Text, fntTekst, Brushes.Black, intX, intY)
            If ctlKwota IsNot Nothing Then
                e.Graphics.DrawString(ctlKwota.Text, fntTekst, Brushes.Black, intX + 350, intY, sfKwota)
            End If
            intY += 22
        Next
    End Sub

    Private Sub btnZamknij_Click(sender As Object, e As EventArgs) Handles btnZamknij.Click
        Me.Close()
    End Sub

End Class
