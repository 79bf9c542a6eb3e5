' Only NesProc's unwired Button19_Click opens this form.
Public Class SetFrameWait
    Inherits System.Windows.Forms.Form
End Class
