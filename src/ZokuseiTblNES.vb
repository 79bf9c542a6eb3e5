' Only NesProc's unwired Button17_Click opens this form.
Public Class ZokuseiTblNES
    Inherits System.Windows.Forms.Form
End Class
