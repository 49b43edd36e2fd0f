Public Class SuiteEncodage
    Inherits System.Windows.Forms.Form
End Class
