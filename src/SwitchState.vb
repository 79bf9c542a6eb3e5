' Only NesEvent's unwired Button5_Click opens this form.
Public Class SwitchState
    Inherits System.Windows.Forms.Form
End Class
