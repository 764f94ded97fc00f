' Windows form whose constructor builds its controls by calling InitializeComponent.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
