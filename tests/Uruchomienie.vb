Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Każdy test uruchamia program tak, jak robi to użytkownik (My.MyApplication.Main), na własnym
''' wątku, więc dostaje świeże instancje domyślne formularzy (My.Forms są osobne dla wątku). Test
''' działa na oknie głównym, gdy jest już na ekranie; potem wszystkie okna są zamykane, co kończy
''' program.
''' </summary>
Module Uruchomienie

    Sub WOknie(test As Action(Of frmKalkulatorWynagrodzeń))
        Dim blad As Exception = Nothing
        Dim watek As New Thread(
            Sub()
                Dim tmrStart As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler tmrStart.Tick,
                    Sub()
                        tmrStart.Stop()
                        Try
                            test(Global.Kalkulator_wynagrodzeń.My.MyProject.Forms.frmKalkulatorWynagrodzeń)
                        Catch ex As Exception
                            blad = ex
                        End Try
                        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToArray()
                            f.Close()
                        Next
                    End Sub
                tmrStart.Start()
                Global.Kalkulator_wynagrodzeń.My.MyApplication.Main(New String() {})
            End Sub)
        watek.SetApartmentState(ApartmentState.STA)
        watek.Start()
        If Not watek.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("Program nie zakończył się")
        If blad IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(blad).Throw()
    End Sub

    ''' <summary>
    ''' Wykonuje akcję i odpowiada na każde okno modalne, które ona otworzy (MsgBox, MessageBox,
    ''' InputBox, ShowDialog): timer okna znajduje je i przekazuje do odpowiedzi; okna otwarte już
    ''' wcześniej pomija. Zwraca treść każdego komunikatu, a dla innych okien ich tytuł.
    ''' </summary>
    Function ZDialogami(akcja As Action, Optional odpowiedz As Action(Of Form) = Nothing) As List(Of String)
        Dim lstTeksty As New List(Of String)
        Dim obsluzone As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        If odpowiedz Is Nothing Then odpowiedz = Sub(f) f.DialogResult = DialogResult.OK
        Dim tmrDialog As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler tmrDialog.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If f.Modal AndAlso f.Visible AndAlso obsluzone.Add(f) Then
                        Dim pole = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        lstTeksty.Add(If(pole Is Nothing, f.Text, CStr(pole.GetValue(f))))
                        odpowiedz(f)
                    End If
                Next
            End Sub
        tmrDialog.Start()
        Try
            akcja()
        Finally
            tmrDialog.Stop()
        End Try
        Return lstTeksty
    End Function

    ''' <summary>
    ''' Instancje domyślne formularzy programu na wątku bieżącego testu.
    ''' </summary>
    Function Formularze() As Global.Kalkulator_wynagrodzeń.My.MyProject.MyForms
        Return Global.Kalkulator_wynagrodzeń.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Kwota tak, jak ją pokazuje kultura pl-PL: separatorem tysięcy jest spacja niełamiąca.
    ''' </summary>
    Function Zl(strKwota As String) As String
        Return strKwota.Replace(" ", ChrW(160))
    End Function

    ''' <summary>
    ''' Pisanie z klawiatury: każdy znak przechodzi przez KeyPress pola, a wstawiany jest tylko
    ''' wtedy, gdy obsługa go nie odrzuciła (tak jak przy WM_CHAR). Klawisze trafiają tylko do
    ''' pola z fokusem, więc pole musi go mieć po Focus() (jak po kliknięciu w nie).
    ''' </summary>
    Sub Wpisz(txt As TextBox, strZnaki As String)
        txt.Focus()
        Assert.True(txt.Focused, "Fokus nie jest w polu " & txt.Name)
        For Each c As Char In strZnaki
            Dim e As New KeyPressEventArgs(c)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(txt, {e})
            If Not e.Handled Then txt.SelectedText = e.KeyChar
        Next
    End Sub

    ''' <summary>
    ''' Kliknięcie myszą w kontrolkę bez PerformClick (pole wyboru, obrazek): MouseUp, a potem
    ''' OnClick, który przełącza pole wyboru i zgłasza Click.
    ''' </summary>
    Sub Kliknij(ctl As Control)
        Dim flagi = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(Control).GetMethod("OnMouseUp", flagi).Invoke(ctl, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
        ctl.GetType().GetMethod("OnClick", flagi, Nothing, {GetType(EventArgs)}, Nothing).Invoke(ctl, {EventArgs.Empty})
    End Sub

End Module
