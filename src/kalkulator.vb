Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

End Class
