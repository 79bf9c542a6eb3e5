''' <summary>
''' Inserts a call of a subroutine, or the frame of its definition.
''' </summary>
Public Class subroutine

    Private Sub subroutine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selects call mode on load, so Button1 emits a jsr line unless the user switches modes.
        RadioButton1.Checked = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("サブルーチン名が入力されていません")
            Exit Sub
        End If

        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim s As String
        ' RadioButton1 gives one jsr line. Otherwise the name "Init" gives the label Init, a
        ' ";--------Init--------" placeholder, a blank line for the body and a closing rts.
        If RadioButton1.Checked = True Then
            s = vbTab & "jsr " & TextBox1.Text & vbCrLf
        Else
            s = TextBox1.Text & vbCrLf & vbTab & ";--------" & TextBox1.Text & "--------" & vbCrLf & vbCrLf & vbTab & "rts" & vbCrLf
        End If

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
