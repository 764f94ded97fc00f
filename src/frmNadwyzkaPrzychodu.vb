''' <summary>
''' Dialog that collects tax-exempt income from earlier periods and works out how far the total
''' passes the yearly limit. It reads the current pay, the extra PPK and ZUS income and the limit
''' from shared variables, and writes its results back to them. On load, the excess label is filled
''' from current pay alone. Each edit of the text box then re-parses the earlier income into
''' dblDotychczasowyPrzychod and refreshes that label. Confirming stores the excess in
''' dblDochodPoPrzekroczeniu and sets Znacznikformy to 1, but only when the sum is above the limit;
''' closing with the other button may uncheck the limit option on the main calculator form.
''' </summary>
Public Class frmNadwyzkaPrzychodu

    Private Sub btnZatwierdz_Click(sender As System.Object, e As System.EventArgs) Handles btnZatwierdz.Click
        If txtPrzychodZwolniony.Text <> "" Then
            ' TryParse reads the current culture, so this relies on the KeyPress handler having
            ' turned either separator key into the culture's own separator. Pasted text that is
            ' not a number gives 0.
            Double.TryParse(txtPrzychodZwolniony.Text, dblDotychczasowyPrzychod)
            dblDotychczasowyPrzychod = Math.Round(dblDotychczasowyPrzychod, 2, MidpointRounding.AwayFromZero)
        Else
            dblDotychczasowyPrzychod = 0
        End If

        ' The comparison uses <=, so a sum exactly equal to the limit is treated as not exceeded.
        ' In that case the form stays open with dblDochodPoPrzekroczeniu left at 0.
        If Math.Round(dblBrutto + dblDodatkowyPrzychodPPK + dblDodatkowyZUS + dblDotychczasowyPrzychod, 2, MidpointRounding.AwayFromZero) <= dblPrógSkali Then
            MsgBox("Uwaga! Suma przychodów zwolnionych z podatku dochodowego z poprzednich okresów i wartości brutto bieżącego wynagrodzenia wraz z dodatkowym przychodem nie przekroczyła jeszcze progu limitu podatkowego dla " & _
                   frmKalkulatorWynagrodzeń.cmbRok.Text & " roku.")
            dblDochodPoPrzekroczeniu = 0
        Else
            ' For example, with a limit of 1000, brutto of 300, no PPK or ZUS extras and earlier
            ' income of 800, the sum is 1100 and the stored excess is 100.
            dblDochodPoPrzekroczeniu = Math.Round(dblBrutto + dblDodatkowyPrzychodPPK + dblDodatkowyZUS + dblDotychczasowyPrzychod - dblPrógSkali, 2, MidpointRounding.AwayFromZero)
            Znacznikformy = 1
            Me.Close()
        End If
    End Sub

    Private Sub frmNadwyzkaPrzychodu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Resetting to 0 on every load means a value from an earlier opening of the form cannot
        ' carry over into this one.
        dblDochodPoPrzekroczeniu = 0

        lblLimitRoczny.Text = dblPrógSkali.ToString("n2")
        lblLimit.Text = "Limit roczny za " & frmKalkulatorWynagrodzeń.cmbRok.Text & " rok"
        ' Earlier income is left out here because the box is still empty. A result of zero or less
        ' shows 0 formatted with the "Standard" style.
        If Math.Round(dblBrutto + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero) > 0 Then
            lblNadwyzka.Text = Math.Round(dblBrutto + dblDodatkowyPrzychodPPK + dblDodatkowyZUS - dblPrógSkali, 2, MidpointRounding.AwayFromZero).ToString("n2")
        Else
            lblNadwyzka.Text = Format(0, "Standard")
        End If
        txtPrzychodZwolniony.Select()
        Me.Show()

    End Sub

    Private Sub txtPrzychodZwolniony_Click(sender As System.Object, e As System.EventArgs) Handles txtPrzychodZwolniony.Click
        ' Clearing raises TextChanged with empty text, which sets the earlier income back to 0 and
        ' recomputes the label.
        Me.txtPrzychodZwolniony.Clear()

    End Sub

    Private Sub txtPrzychodZwolniony_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrzychodZwolniony.KeyPress
        ' The separator is read on each keystroke, so the two branches below follow the culture in
        ' force when the key is typed.
        Dim strSeparator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim txtTekst As TextBox = sender

        ' Backspace returns before any check, so it is never blocked.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
            Exit Sub
        End If

        'ograniczenie dotyczące separatora
        If strSeparator = "," Then
            ' Either key gives the culture's separator, so Double.TryParse can parse it.
            If e.KeyChar = "." Then   'zamiana separatora z . na ,
                e.KeyChar = ","
            End If

            If e.KeyChar = "," And txtTekst.Text.Contains(",") Then  'dopuszczenie tylko jednego separatora
                e.Handled = True
            End If

            ' A separator cannot be typed as the first character.
            If e.KeyChar = "," And txtTekst.SelectionStart = 0 Then
                e.Handled = True
            End If

            If e.KeyChar = "0" And txtTekst.SelectionStart = 1 Then  'blokada 00 na pocz.
                If Microsoft.VisualBasic.Left(txtTekst.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If

            ' After a leading "0", only the separator may follow at position 1. For example, "05"
            ' is blocked but "0," is allowed. This check also covers the "00" case above it.
            If e.KeyChar <> "," And txtTekst.SelectionStart = 1 Then  'blokada wpisania liczby i ,  na pocz.
                If Microsoft.VisualBasic.Left(txtTekst.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If

            ' Two decimals at most. For "12,34" the separator index is 2 and the length is 5, so
            ' further keys after the separator are blocked unless they replace a selection.
            If Not txtTekst.Text.IndexOf(",") = -1 Then
                If Not txtTekst.Text.Length < txtTekst.Text.IndexOf(",") + 3 And txtTekst.SelectionStart > txtTekst.Text.IndexOf(",") And txtTekst.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If

            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        Else
            ' This branch serves cultures whose separator is not a comma. Both keys produce ".",
            ' mirroring the comma branch.
            If e.KeyChar = "," Then   'zamiana separatora
                e.KeyChar = "."
            End If

            If e.KeyChar = "." And txtTekst.Text.Contains(".") Then  'dopuszczenie tylko jednego separatora
                e.Handled = True
            End If

            If e.KeyChar = "." And txtTekst.SelectionStart = 0 Then
                e.Handled = True
            End If

            If e.KeyChar = "0" And txtTekst.SelectionStart = 1 Then  'blokada 00 na pocz.
                If Microsoft.VisualBasic.Left(txtTekst.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If

            If e.KeyChar <> "." And txtTekst.SelectionStart = 1 Then  'blokada wpisania liczby i ,  na pocz.
                If Microsoft.VisualBasic.Left(txtTekst.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If

            If Not txtTekst.Text.IndexOf(".") = -1 Then
                If Not txtTekst.Text.Length < txtTekst.Text.IndexOf(".") + 3 And txtTekst.SelectionStart > txtTekst.Text.IndexOf(".") And txtTekst.SelectionLength = 0 Then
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

    Private Sub txtPrzychodZwolniony_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPrzychodZwolniony.TextChanged
        If txtPrzychodZwolniony.Text <> "" Then
            Double.TryParse(txtPrzychodZwolniony.Text, dblDotychczasowyPrzychod)
            dblDotychczasowyPrzychod = Math.Round(dblDotychczasowyPrzychod, 2, MidpointRounding.AwayFromZero)
        Else
            dblDotychczasowyPrzychod = 0
        End If

        ' Earlier income above the limit on its own is rejected. Clearing the text raises
        ' TextChanged again, which resets the value to 0 before Exit Sub runs.
        If dblDotychczasowyPrzychod > dblPrógSkali Then
            MsgBox("Uwaga! W miesiącu przekroczenia limitu zwolnienia podatkowego dla osób do 26 roku życia przychód zwolniony z poprzednich okresów nie może być wyższy niż wartość progu limitu ograniczenia podatkowego.")
            txtPrzychodZwolniony.Text = ""
            txtPrzychodZwolniony.Select()
            Exit Sub
        End If

        ' Unlike Load, this leaves the label blank rather than showing 0 when there is no excess.
        ' BtnZakończ tests for that blank.
        If Math.Round(dblBrutto + dblDodatkowyPrzychodPPK + dblDodatkowyZUS + dblDotychczasowyPrzychod, 2, MidpointRounding.AwayFromZero) > Math.Round(dblPrógSkali, 2, MidpointRounding.AwayFromZero) Then
            lblNadwyzka.Text = Format(Math.Round(dblBrutto + dblDodatkowyPrzychodPPK + dblDodatkowyZUS + dblDotychczasowyPrzychod - dblPrógSkali, 2, MidpointRounding.AwayFromZero).ToString, "Standard")
        Else
            lblNadwyzka.Text = ""
        End If

    End Sub

    Private Sub BtnZakończ_Click(sender As System.Object, e As System.EventArgs) Handles BtnZakończ.Click
        ' Either condition unchecks the limit option on the main form. Load resets
        ' dblDochodPoPrzekroczeniu to 0, and a successful confirmation closes the form from
        ' btnZatwierdz instead.
        If lblNadwyzka.Text = "" Or dblDochodPoPrzekroczeniu = 0 Then
            frmKalkulatorWynagrodzeń.chbPrzekroczenieLimitu.Checked = False
        End If
        Me.Close()
    End Sub
End Class
