''' <summary>
''' Generates assembly text that adds an offset to one sprite's Y and then X byte, and inserts it
''' into Form1's TextBox1. Load fills the pickers. Click checks that a sprite number is chosen and
''' takes the offsets from ComboY/ComboX or from TextBox2/TextBox1. It then inserts the text at the
''' end of the editor's selection, puts the caret there and hides this form and NesProc.
''' </summary>
Public Class MoveSprite
    Dim Dir As Integer  'キャラクタの向く方向0:下 1:上 2左 3:右
    Dim Distance As Integer '前進させたい値
    Dim Angle As Integer '移動の際の向き
    Dim Speed As Integer '移動するスピード
    Private Sub MoveSprite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'コンボボックスの作成です
        Dim i As Integer
        ' The sprite number n picked here appears in operands as Sprite1_Y+4*n, so sprites are
        ' addressed four bytes apart.
        For i = 0 To 63
            ComboBox1.Items.Add(Str(i))
        Next
        Dim k As Integer
        For k = 0 To 15
            ComboX.Items.Add(Str(k))
        Next
        Dim m As Integer
        For m = 0 To 15
            ComboY.Items.Add(Str(m))
        Next
        Dim p As Integer
        ' The negatives are appended after 0..15, so index 0 holds " 0" and 0 appears twice.
        For p = -15 To 0
            ComboX.Items.Add(Str(p))
        Next
        Dim n As Integer
        For n = -15 To 0
            ComboY.Items.Add(Str(n))
        Next
        ' Index 0 makes both default offsets zero.
        ComboX.SelectedIndex = 0
        ComboY.SelectedIndex = 0

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("エラー。ComboBox(何番のスプライト)は選択されていません。")
            Exit Sub
        End If

        Dim insertPos As Integer
        ' Code goes after the selection, keeping it: SelectionStart 10 with SelectionLength 5
        ' inserts at 15.
        insertPos = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim outputStr As String

        outputStr = ""
        ' Otherwise TextBox2 (Y) and TextBox1 (X) text is copied into the adc operands unchanged.
        If RadioButton1.Checked = True Then
            ' clc before each adc makes the sum just byte plus offset, not plus carry.
            outputStr = vbTab & ";-----Y増分 jsr SetSpriteの前に置くこと-----" & vbCrLf & vbTab & "LDA Sprite1_Y+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & "clc" & vbCrLf & vbTab & "adc #" & Str(ComboY.Text) & vbCrLf & vbTab & "sta Sprite1_Y+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & ";-----X増分 jsr SetSpriteの前に置くこと-----" & vbCrLf & vbTab & "LDA Sprite1_X+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & "clc" & vbCrLf & vbTab & "adc #" & Str(ComboX.Text) & vbCrLf & vbTab & "sta Sprite1_X+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & ";------------OBJ MOVE PROC---------------------" & vbCrLf
        Else
            outputStr = vbTab & ";-----Y増分 jsr SetSpriteの前に置くこと-----" & vbCrLf & vbTab & "LDA Sprite1_Y+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & "clc" & vbCrLf & vbTab & "adc #" & TextBox2.Text & vbCrLf & vbTab & "sta Sprite1_Y+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & ";-----X増分 jsr SetSpriteの前に置くこと-----" & vbCrLf & vbTab & "LDA Sprite1_X+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & "clc" & vbCrLf & vbTab & "adc #" & TextBox1.Text & vbCrLf & vbTab & "sta Sprite1_X+4*" & Str(ComboBox1.Text) & vbCrLf & vbTab & ";------------OBJ MOVE PROC---------------------" & vbCrLf
        End If

        'ここで文字列を挿入してる
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, outputStr)

        'カーソル位置を変更
        Form1.TextBox1.Select(insertPos, 0)
        'フォーカスをテキストボックスに設定
        Form1.TextBox1.Focus()
        '選択状態にしたテキスト領域がフォームの表示範囲内にあるように
        'スクロールする
        Form1.TextBox1.ScrollToCaret()

        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
