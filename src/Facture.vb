Public Class Facture
    Inherits System.Windows.Forms.Form
End Class
