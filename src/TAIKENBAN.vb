''' <summary>
''' Form whose Load handler is empty, so loading it runs nothing.
''' </summary>
Public Class TAIKENBAN

    Private Sub TAIKENBAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
