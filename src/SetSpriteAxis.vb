''' <summary>
''' Inserts loads and stores that set one sprite's X and Y in MoveSprite's sprite table.
''' </summary>
Public Class SetSpriteAxis

    Private Sub SetSpriteAxis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 63
            ComboBox1.Items.Add(Str(i))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The sprite check comes first, so when both are missing only its message shows.
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("スプライト番号が選択されていません")
            Exit Sub
        End If
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("X座標かY座標が入力されていません")
            Exit Sub
        End If

        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim n As Integer = ComboBox1.SelectedIndex
        ' A value starting with "$" is loaded as an address, and anything else as a "#" immediate.
        ' For X "$40", Y "100" and sprite 3 this gives lda $40, sta Sprite1_X+4*3, lda #100, sta
        ' Sprite1_Y+4*3.
        Dim s As String = _
            vbTab & "lda " & If(Mid(TextBox1.Text, 1, 1) = "$", TextBox1.Text, "#" & TextBox1.Text) & vbCrLf & _
            vbTab & "sta Sprite1_X+4*" & n & vbCrLf & _
            vbTab & "lda " & If(Mid(TextBox2.Text, 1, 1) = "$", TextBox2.Text, "#" & TextBox2.Text) & vbCrLf & _
            vbTab & "sta Sprite1_Y+4*" & n & vbCrLf

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
