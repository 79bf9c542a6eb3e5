''' <summary>
''' Inserts a loop that waits for VBlank: bit 7 of $2002 is set when it begins.
''' </summary>
Public Class WaitVBlank

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("ラベル名が入力されていません")
            Exit Sub
        End If

        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim s As String = TextBox1.Text & vbCrLf & vbTab & "lda $2002" & vbCrLf & vbTab & "bpl " & TextBox1.Text & vbCrLf

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
