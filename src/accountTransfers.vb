Public Class accountTransfers
    Inherits System.Windows.Forms.Form
End Class
