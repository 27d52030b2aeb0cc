Public Class ResetTerminals
    Inherits System.Windows.Forms.Form
End Class
