''' <summary>
''' Builds a short 6502-style assembly snippet and splices it into Form1's main text box; the
''' snippet may hold an lda/cmp pair, a branch or jmp to a user-named label, and the label itself
''' between marker comment lines. Load fills the condition list and the two operand lists, and the
''' check box flips AfterFlag. Button2's click reads all of these to choose one of nine templates in
''' each of two layouts. With AfterFlag at 1 the branch comes first and the label follows it; at 0
''' the label comes first and the branch jumps back to it. After inserting, the form hides itself
''' and NesProc rather than closing.
''' </summary>
Public Class LabelAndJump
    ''' <summary>
    ''' 1 selects the forward layout (branch, then label) and 0 the backward one (label, then
    ''' branch); Load sets it to 1 and the check box handler toggles it, so it tracks how many times
    ''' the check has changed rather than reading CheckBox1.Checked.
    ''' </summary>
    Dim AfterFlag As Integer


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub LabelAndJump_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts in the forward layout, matching the check box caption set below.
        AfterFlag = 1

        ' Button2_Click compares SelectedItem against these exact strings, so any change to the
        ' text here must be made there too.
        ComboJouken.Items.Add("無条件")
        ComboJouken.Items.Add("以上")
        ComboJouken.Items.Add("未満")
        ComboJouken.Items.Add("マイナス")
        ComboJouken.Items.Add("プラス")
        ComboJouken.Items.Add("等しい")
        ComboJouken.Items.Add("違う")
        ComboJouken.Items.Add("オーバーフロー")
        ComboJouken.Items.Add("アンダーフロー")

        CheckBox1.Text = "後のラベルにジャンプする"

        ' Hex gives no leading zeros, so 10 becomes "<$A" and 255 "<$FF"; the first 256 addresses
        ' carry a "<" prefix while $100 to $6FF, added next, get a plain "$". Both operand lists
        ' receive identical entries.
        For i As Integer = &H0 To &HFF
            ComboA.Items.Add("<$" & Hex(i))
            ComboB.Items.Add("<$" & Hex(i))
        Next
        For i As Integer = &H100 To &H6FF
            ComboA.Items.Add("$" & Hex(i))
            ComboB.Items.Add("$" & Hex(i))
        Next

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' All four fields are required, even for the unconditional, overflow and underflow
        ' choices, whose templates never use the two operands.
        If TextBox1.Text = "" Or ComboA.Text = "" Or ComboB.Text = "" Or ComboJouken.Text = "" Then
            MsgBox("記載不十分です")
        Else
            ' Inserting at the end of the selection keeps any selected text; with SelectionStart
            ' 10 and SelectionLength 5 the snippet goes in at 15.
            Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

            ' A bare number becomes an immediate operand, so "5" turns into "#5"; the prefix is
            ' written back into the combo, and "#5" is no longer numeric, so a second click does
            ' not add another "#".
            If IsNumeric(ComboA.Text) Then
                ComboA.Text = "#" & ComboA.Text
            End If

            If IsNumeric(ComboB.Text) Then
                ComboB.Text = "#" & ComboB.Text
            End If


            ' Stays a single space if ComboJouken holds typed text that matches none of the nine
            ' items, in which case only that space is inserted.
            Dim StrInsert As String = " "
            If AfterFlag = 1 Then
                If ComboJouken.SelectedItem = "無条件" Then
                    ' Forward layout: each template emits the jump or branch first, then the
                    ' marker comment, then the label line, then a closing marker.
                    StrInsert = vbTab & "jmp " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf

                ElseIf ComboJouken.SelectedItem = "以上" Then
                    ' cmp sets carry when A is at least B as unsigned bytes, so bcs is taken for A
                    ' >= B; the next cases use bcc for A < B, bmi and bpl on bit 7 of A minus B,
                    ' and beq or bne on equality.
                    StrInsert = vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bcs " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "未満" Then
                    StrInsert = vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bcc " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "マイナス" Then
                    StrInsert = vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bmi " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "プラス" Then
                    StrInsert = vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bpl " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "等しい" Then
                    StrInsert = vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "beq " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ


                ElseIf ComboJouken.SelectedItem = "違う" Then
                    StrInsert = vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bne " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ


                ElseIf ComboJouken.SelectedItem = "オーバーフロー" Then
                    ' Overflow and underflow emit no lda or cmp and branch on whatever carry the
                    ' preceding code left: bcc skips to the label when carry is clear and, below,
                    ' bcs when it is set.
                    StrInsert = vbTab & "bcc " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & vbTab & ";--bccで256未満はスキップされたので-" & vbCrLf & vbCrLf & vbTab & ";--------256以上の分岐となる--------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "アンダーフロー" Then
                    StrInsert = vbTab & "bcs " & TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & vbTab & ";---bcsで0以上はスキップされたので--" & vbCrLf & vbCrLf & vbTab & ";--------0未満の分岐となる--------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf '条件文ジャンプ
                End If

            Else
                If ComboJouken.SelectedItem = "無条件" Then
                    ' Backward layout: the label line is written before the jump, so the jump goes
                    ' back to it.
                    StrInsert = TextBox1.Text & vbCrLf & vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & vbTab & "jmp " & TextBox1.Text & vbCrLf & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf

                ElseIf ComboJouken.SelectedItem = "以上" Then
                    ' Here the marker and label come first and the lda, cmp and branch follow, so
                    ' the code loops back to the label while the condition holds.
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bcs " & TextBox1.Text & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "未満" Then
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bcc " & TextBox1.Text & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "マイナス" Then
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bmi " & TextBox1.Text & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "プラス" Then
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bpl " & TextBox1.Text & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "等しい" Then
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "beq " & TextBox1.Text & vbCrLf '条件文ジャンプ


                ElseIf ComboJouken.SelectedItem = "違う" Then
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "lda " & ComboA.Text & vbCrLf & vbTab & "cmp " & ComboB.Text & vbCrLf & vbCrLf & vbTab & "bne " & TextBox1.Text & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "オーバーフロー" Then
                    ' As in the forward case, only a bare bcc is emitted, with no compare before
                    ' it.
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & vbTab & ";-bccで256未満の分岐をしたので" & vbCrLf & vbCrLf & vbTab & ";-----ここで256以上の分岐に入る-----" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "bcc " & TextBox1.Text & vbCrLf '条件文ジャンプ

                ElseIf ComboJouken.SelectedItem = "アンダーフロー" Then
                    StrInsert = vbTab & ";-------- -jmp先ラベル記載- --------" & vbCrLf & vbCrLf & vbTab & ";----bcsで0以上の分岐をしたので-----" & vbCrLf & vbCrLf & vbTab & ";-----ここで0未満の分岐に入る-------" & vbCrLf & vbCrLf & TextBox1.Text & vbCrLf & vbTab & ";-------- ----------------- --------" & vbCrLf & vbCrLf & vbTab & "bcs " & TextBox1.Text & vbCrLf  '条件文ジャンプ

                End If
            End If


            ' Setting Text resets the caret, so the next line puts it back at insertPos, the start
            ' of the inserted snippet, before focusing and scrolling there.
            Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, StrInsert)
            Form1.TextBox1.Select(insertPos, 0)
            Form1.TextBox1.Focus()
            Form1.TextBox1.ScrollToCaret()
            ' Both forms are hidden rather than closed, so this form keeps its field values for
            ' the next use.
            Me.Hide()
            NesProc.Hide()

        End If
    End Sub


    ''' <summary>
    ''' Typing in the label box has no effect of its own; its text is read only when Button2 is
    ''' clicked.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub ComboA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboA.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Runs on every change of the check, so XOR with 1 flips AfterFlag between 1 and 0, and the
    ''' caption is set to match: a later label at 1, an earlier label at 0.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        AfterFlag = AfterFlag Xor &H1
        If AfterFlag = 1 Then
            CheckBox1.Text = "後のラベルにジャンプする"
        Else
            CheckBox1.Text = "前のラベルにジャンプする"
        End If

    End Sub

    Private Sub ComboB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboB.TextChanged

    End Sub

    Private Sub ComboB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboB.SelectedIndexChanged

    End Sub
End Class
