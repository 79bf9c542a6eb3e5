''' <summary>
''' Builds a short assembly snippet for the sound channel chosen in ComboBox1 and inserts it into
''' Form1.TextBox1 at the end of its current selection. Sound_Load fills the channel, note, octave
''' and frequency lists. Button1_Click reads those lists and picks the noise form, a computed-period
''' form or a note-name form. It then hides this form and NesProc.
''' </summary>
Public Class Sound

    Dim Syuuhasuu As String  '音の高さを周波数で指定するとき
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim syuuha As Integer
        Dim wav As String
        'テキストボックスの選択文字数
        ' An empty octave box chooses the frequency form below.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox4.Text = "" Then
            MsgBox("どこかが記載不十分です")
            Exit Sub
        End If

        Dim insertPos As Integer, seikei As String
        Dim octave As Integer
        ' Insertion goes after the selected text, leaving that text in place; with nothing
        ' selected it is the caret position.
        insertPos = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        wav = ComboBox2.Text

        Dim tyuni As String = ""
        octave = Val(ComboBox3.Text)
        ' Each octave step appends "+12" to the note operand, so RE with octave 2 becomes
        ' "RE+12+12". An empty octave leaves it unchanged because Val returns 0.
        For k = 0 To octave - 1
            tyuni = tyuni & "+12"
        Next

        ' Val of the "FLQ" entry is 0, so that choice feeds freq 0 into the period formulas.
        Dim freq As Integer = Val(ComboBox4.Text)
        seikei = ComboBox1.SelectedItem

        Dim paramater As String
        If seikei = "ノイズ" Then
            paramater = vbCrLf + vbTab + "lda #%10000101" + vbCrLf + vbTab + "sta $400E" + vbCrLf + vbTab + "lda #%00011000" + vbCrLf + vbTab + "sta $400F" + vbCrLf + vbTab + "lda #$FF" + vbCrLf + vbTab + "sta $4015" + vbCrLf + vbTab + ";ノート" + wav + "を再生します" + vbCrLf
        Else

            ' With no octave the value is a period. For freq 110 it is 1790000 / (111 * 16) ≈
            ' 1007.9, rounded to 1008 when assigned to Integer. Str adds a leading space, so the
            ' operand reads "LOW( 1008)".
            If ComboBox3.Text = "" Then
                '周波数方式
                syuuha = 1790000 / ((freq + 1) * 16)
                paramater = vbTab + "lda #LOW(" + Str(syuuha) + ")" + vbCrLf _
                + vbTab + "sta $4002" + vbCrLf _
                + vbTab + "lda #HIGH(" + Str(syuuha) + ")" _
                + vbCrLf + vbTab + "sta $4003" + vbCrLf _
                + vbTab + ";jsr SoundPlay" + vbCrLf _
                + vbTab + "lda #$FF" + vbCrLf _
                + vbTab + "sta $4015" + vbCrLf _
                + vbTab + ";周波数" + Str(freq) + "を再生します"
            ElseIf seikei = "矩形波1" Then
                ' The two square channels differ only in the note symbol and play routine named in
                ' the output.
                paramater = vbTab + "lda #" + wav + tyuni + vbCrLf + vbTab + "sta <note" + vbCrLf + vbTab + "jsr SoundPlay" + vbCrLf + vbTab + ";ノート" + wav + "を再生します"
            ElseIf seikei = "矩形波2" Then
                paramater = vbTab + "lda #" + wav + tyuni + vbCrLf + vbTab + "sta <note2" + vbCrLf + vbTab + "jsr SoundPlay2" + vbCrLf + vbTab + ";ノート" + wav + "を再生します"
            ElseIf seikei = "三角波" Then
                ' This uses the same formula with 32 instead of 16: freq 110 gives 1790000 / 3552
                ' ≈ 503.9, stored as 504. The branch is reached only when an octave is chosen.
                syuuha = 1790000 / ((freq + 1) * 32)
                paramater = vbTab + "lda #LOW(" + Str(syuuha) + ")" + vbCrLf _
                + vbTab + "sta $400A" + vbCrLf _
                + vbTab + "lda #HIGH(" + Str(syuuha) + ")" _
                + vbCrLf + vbTab + "sta $400B" + vbCrLf _
                + vbTab + ";jsr SoundPlay" + vbCrLf _
                + vbTab + "lda #$FF" + vbCrLf _
                + vbTab + "sta $4015" + vbCrLf
            End If
        End If

        ' Replacing Text resets the caret, so the caret is put back at insertPos, the start of the
        ' inserted text, before focusing and scrolling.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, paramater)
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus() '再度テキストボックスをアクティブにする
        Form1.TextBox1.ScrollToCaret() '選択箇所までスクロールする

        '関連フォームの非表示
        Me.Hide() '自信を閉じる
        NesProc.Hide() '自分を呼び出した親フォームを閉じる

    End Sub

    Private Sub Sound_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("矩形波1")
        ComboBox1.Items.Add("矩形波2")
        ComboBox1.Items.Add("三角波")
        ComboBox1.Items.Add("ノイズ")

        Dim noteNames(48) As String

        noteNames(0) = "DO" : noteNames(1) = "DOS" : noteNames(2) = "RE" : noteNames(3) = "RES" : noteNames(4) = "MI" : noteNames(5) = "FA" : noteNames(6) = "FAS" : noteNames(7) = "SO" : noteNames(8) = "SOS" : noteNames(9) = "RA" : noteNames(10) = "RAS" : noteNames(11) = "SI"

        ' Only indexes 0 to 11 of noteNames are offered as notes.
        For i As Integer = 1 To 12
            ComboBox2.Items.Add(noteNames(i - 1))
        Next

        For i As Integer = 0 To 5
            ComboBox3.Items.Add(Str(i))
        Next

        'ノイズ
        ComboBox4.Items.Add("FLQ")
        ' The frequencies are added as Integer items; their Text is the decimal form, which Val
        ' reads back.
        For i As Integer = 110 To 2001
            ComboBox4.Items.Add(i)
        Next

    End Sub


    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub
End Class
