' Only NesProc's unwired Button11_Click opens this form.
Public Class incdec
    Inherits System.Windows.Forms.Form
End Class
