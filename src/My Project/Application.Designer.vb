Namespace My

    Partial Friend Class MyApplication

        'Okno główne programu to domyślna instancja frmKalkulatorWynagrodzeń, do której piszą pozostałe formularze
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Kalkulator_wynagrodzeń.My.MyProject.Forms.frmKalkulatorWynagrodzeń
        End Sub

    End Class

End Namespace
