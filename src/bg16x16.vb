''' <summary>
''' Builds a few lines of 6502 assembly that load X, Y and A and call Draw16x16BG, and inserts them
''' into Form1.TextBox1 at the end of the current selection. The load handler fills the choice
''' lists. The click handler checks the inputs, joins the draw lines, the optional scroll writes and
''' the closing $2001 write in that order, inserts the text, and then hides this form and NesProc.
''' </summary>
Public Class BG16x16

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'エラー処理
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Or ComboBox4.Text = "" Or ComboBox5.Text = "" Then
            ' All five boxes must be filled, including ComboBox4 and ComboBox5 when CheckScrollSet
            ' is off and their text is not used.
            MsgBox("どこかが記載不十分です")
            Exit Sub
        End If

        'カーソル位置を得る
        Dim SrcTxtEndPosition As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim XNumber As String
        Dim YNumber As String
        Dim BgNumber As String

        ' List items come from Str, which puts a space before non-negative numbers, so choosing "
        ' 5" gives "# 5": Trim only strips the ends.
        If Mid(ComboBox1.Text, 1, 1) = "$" Then
            XNumber = ComboBox1.Text
        ElseIf IsNumeric(ComboBox1.Text) Then
            ' A plain number becomes an immediate operand; "$" text and other text are used as
            ' written.
            XNumber = Trim("#" & ComboBox1.Text)
        Else
            XNumber = ComboBox1.Text
        End If

        If Mid(ComboBox2.Text, 1, 1) = "$" Then
            YNumber = ComboBox2.Text
        ElseIf IsNumeric(ComboBox2.Text) Then
            YNumber = Trim("#" & ComboBox2.Text)
        Else
            YNumber = ComboBox2.Text
        End If

        If Mid(ComboBox3.Text, 1, 1) = "$" Then
            BgNumber = ComboBox3.Text
        ElseIf IsNumeric(ComboBox3.Text) Then
            BgNumber = Trim("#" & ComboBox3.Text)
        Else
            BgNumber = ComboBox3.Text
        End If

        '書き込み部分のソースを作成
        Dim SrcTxt1 As String = ""
        If CheckCLS.Checked = True Then
            ' %00000110 written to $2001 leaves background and sprite rendering off while drawing.
            ' SrcTxt4 later writes %00011110 to turn both back on.
            SrcTxt1 = vbTab & "lda #%00000110" & vbNewLine & vbTab & "sta $2001" & vbNewLine
        End If

        ' Draw16x16BG gets X, Y and the value in the X, Y and A registers, in that order, before
        ' the jsr.
        Dim SrcTxt2 As String = SrcTxt1 & vbTab & "ldx " & XNumber & vbNewLine & _
                                vbTab & "ldy " & YNumber & vbNewLine & _
                                vbTab & "lda " & BgNumber & vbNewLine & _
                                vbTab & "jsr Draw16x16BG" & vbNewLine

        Dim SrcTxt4 As String = ""
        If CheckCLS.Checked = True Then
            SrcTxt4 = vbTab & "lda #%00011110" & vbNewLine & vbTab & "sta $2001" & vbNewLine
        End If

        'スクロール部分のソースを作成
        Dim SrcTxtScroll As String = ""
        If CheckScrollSet.Checked = True Then
            ' $2005 takes two writes in a row, X first and then Y. A typed value is used as
            ' written, as the list items are.
            SrcTxtScroll = vbTab & "lda " + ComboBox4.Text + vbNewLine + _
                            vbTab + "sta $2005" + vbNewLine + vbTab + _
                            "lda " + ComboBox5.Text + vbNewLine + vbTab + _
                            "sta $2005" + vbNewLine

        End If

        'ソースを統合
        Dim SrcTxt As String = SrcTxt2 & SrcTxtScroll & SrcTxt4

        '書き込み
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(SrcTxtEndPosition, SrcTxt)

        'キャレットの位置に移動
        Form1.TextBox1.Select(SrcTxtEndPosition, 0)
        '取り込んだテキストにフォーカスする
        Form1.TextBox1.Focus()
        '取り込んだテキストまでスクロール
        Form1.TextBox1.ScrollToCaret()

        ' Hide keeps this form and its entries for the next use.
        Me.Hide()
        NesProc.Hide()
    End Sub

    Private Sub BG16x16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'X座標、Y座標選択肢追加
        Dim LoopCount As Integer
        ' There are 17 entries, from " 0" to " 16".
        For LoopCount = 0 To 16
            ComboBox1.Items.Add(Str(LoopCount))
            ComboBox2.Items.Add(Str(LoopCount))
        Next

        '書き込む値
        For LoopCount = 0 To 32
            ' There are 33 entries, from " 0" to " 32".
            ComboBox3.Items.Add(Str(LoopCount))
        Next


        'スクロール書き込み設定
        'x座標、y座標
        ComboBox4.Items.Add("<ScrollX")
        ComboBox5.Items.Add("<ScrollY")

        ' Str puts no space before negative numbers, so items run from "#-128" to "# 127".
        For LoopCount = -128 To 127
            ComboBox4.Items.Add("#" & Str(LoopCount))
            ComboBox5.Items.Add("#" & Str(LoopCount))
        Next

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub

    Private Sub CheckCLS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCLS.CheckedChanged

    End Sub
End Class
