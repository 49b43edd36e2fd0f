Public Class NoteC
    Inherits System.Windows.Forms.Form
End Class
