''' <summary>
''' Inserts a variable declaration: a name set to a RAM address.
''' </summary>
Public Class HensuSengen

    ''' <summary>
    ''' Fills ComboBox1 from 0 to $7FF. "{00:X2}" formats argument 0 as two hex digits, so 10
    ''' becomes "$0A"; values from 256 up use four digits, so 300 becomes "$012C".
    ''' </summary>
    Private Sub HensuSengen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 255
            ComboBox1.Items.Add("$" & String.Format("{00:X2}", i))
        Next
        For i As Integer = 256 To 2047
            ComboBox1.Items.Add("$" & String.Format("{0000:X4}", i))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or ComboBox1.Text = "" Then
            MsgBox("変数名かアドレスが入力されていません")
            Exit Sub
        End If

        ' pos is the end of the selection, so any selected text is kept. After Text is replaced,
        ' the caret goes back to pos, the start of the inserted text.
        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim s As String = TextBox1.Text & " = " & ComboBox1.Text & vbCrLf

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
