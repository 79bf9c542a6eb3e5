' Only NesEvent's unwired Button3_Click opens this form.
Public Class HitRectChk
    Inherits System.Windows.Forms.Form
End Class
