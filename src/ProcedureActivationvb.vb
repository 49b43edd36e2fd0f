Public Class ProcedureActivationvb
    Inherits System.Windows.Forms.Form
End Class
