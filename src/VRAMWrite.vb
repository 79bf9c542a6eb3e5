''' <summary>
''' Inserts a write of one value to a VRAM address through $2006/$2007, or a read from it.
''' </summary>
Public Class VRAMWrite

    Private Sub VRAMWrite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("$2000")
        ComboBox1.Items.Add("$2400")
        ComboBox1.Items.Add("$2800")
        ComboBox1.Items.Add("$2C00")
        ComboBox1.Items.Add("$23C0")
        ComboBox1.Items.Add("$3F00")
        RadioButton1.Checked = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not ComboBox1.Text Like "$[0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f]" Then
            MsgBox("VRAMアドレスは$と16進数4桁で入力してください")
            Exit Sub
        End If
        If TextBox1.Text = "" Then
            MsgBox("値か変数が入力されていません")
            Exit Sub
        End If

        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        ' Reading $2002 resets the latch, so the first $2006 write is the high byte.
        Dim s As String = vbTab & "lda $2002" & vbCrLf & _
            vbTab & "lda #$" & Mid(ComboBox1.Text, 2, 2) & vbCrLf & vbTab & "sta $2006" & vbCrLf & _
            vbTab & "lda #$" & Mid(ComboBox1.Text, 4, 2) & vbCrLf & vbTab & "sta $2006" & vbCrLf

        If RadioButton1.Checked = True Then
            s = s & vbTab & "lda " & If(Mid(TextBox1.Text, 1, 1) = "$", TextBox1.Text, "#" & TextBox1.Text) & vbCrLf & _
                vbTab & "sta $2007" & vbCrLf
        Else
            ' The first read of $2007 returns the PPU's buffered byte; the second is the value.
            s = s & vbTab & "lda $2007" & vbCrLf & vbTab & "lda $2007" & vbCrLf & _
                vbTab & "sta " & TextBox1.Text & vbCrLf
        End If

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
