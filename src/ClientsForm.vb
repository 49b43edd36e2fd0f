Public Class ClientsForm
    Inherits System.Windows.Forms.Form
End Class
