''' <summary>
''' Builds a counted-loop skeleton in 6502-style assembly from this dialog's combo boxes and splices
''' it into Form1.TextBox1. Load fills the choice lists. The two radio handlers enable the
''' per-object field controls only in object-loop mode. OKButton_Click checks the inputs, builds the
''' text for the chosen mode and counter (X, Y or a memory address), inserts it after the current
''' selection, and hides this form and NesProc. The branch chosen depends on ComboJouken's item
''' order matching the mnemonic table built in OKButton_Click.
''' </summary>
Public Class KurikaeshiLoop
    Private Sub KurikaeshiLoop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim n As Integer

        ' Order matters: OKButton_Click indexes Joukenarray with SelectedIndex, so item 0 maps to
        ' bcs, 1 to bcc, 2 to bne, 3 to beq, 4 to bpl and 5 to bmi. Reordering or inserting an
        ' item here must be mirrored in that table.
        ComboJouken.Items.Add("以上")
        ComboJouken.Items.Add("より小さい")
        ComboJouken.Items.Add("違う")
        ComboJouken.Items.Add("同じ")
        ComboJouken.Items.Add("プラスなら")
        ComboJouken.Items.Add("マイナスなら")

        ' X and Y select the index registers. Every other entry is an address, and in normal mode
        ' OKButton_Click stores the counter there with sta.
        ComboLoopvari.Items.Add("X")
        ComboLoopvari.Items.Add("Y")
        For n = 0 To 255
            ' Format index 00 is just placeholder 0, so n = 10 yields "<$0A". Str gives
            ' non-negative numbers a leading space (Str(5) = " 5"), which the OK handler strips
            ' with Replace.
            ComboLoopvari.Items.Add("<$" & String.Format("{00:X2}", n))
            ComboZoubun.Items.Add(Str(n))
        Next n
        For n = 0 To 255
            ComboNUM.Items.Add(Str(n))
        Next n


        For n = 0 To 255
            ComboNUM.Items.Add("<$" & String.Format("{00:X2}", n))
        Next n

        ' Values 256 to 2047 use four hex digits, so 256 becomes "$0100". These follow the
        ' two-digit entries in both lists.
        For n = 256 To 2047
            ComboLoopvari.Items.Add("$" & String.Format("{0000:X4}", n))
            ComboNUM.Items.Add("$" & String.Format("{0000:X4}", n))
        Next n

        Dim n2 As Integer

        For n2 = 0 To 255
            ComboX.Items.Add(Str(n2))
            ComboY.Items.Add(Str(n2))
            ComboS.Items.Add(Str(n2))
            ComboT.Items.Add(Str(n2))
        Next n2
        ' A signed range is appended after the unsigned one, so 0 to 127 appear twice. Negative
        ' entries such as Str(-3) = "-3" have no leading space and reach the output as "#-3".
        For n2 = -128 To 127
            ComboX.Items.Add(Str(n2))
            ComboY.Items.Add(Str(n2))
            ComboS.Items.Add(Str(n2))
            ComboT.Items.Add(Str(n2))
        Next n2

        ' The OK handler compares the selected text literally. "加算する" emits a load-add-store on
        ' the table entry and "変える" emits an immediate load and store. Any other text emits
        ' nothing for that field.
        Com1.Items.Add("加算する")
        Com1.Items.Add("変える")
        Com2.Items.Add("加算する")
        Com2.Items.Add("変える")
        Com3.Items.Add("加算する")
        Com3.Items.Add("変える")
        Com4.Items.Add("加算する")
        Com4.Items.Add("変える")

        ' Setting this raises CheckedChanged when the value changes, so the object-field controls
        ' start disabled through RadioNormal_CheckedChanged.
        RadioNormal.Checked = True

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Dim insertPos As Integer

        ' Indexed by ComboJouken.SelectedIndex. After the compare, bcs and bcc test the carry, bne
        ' and beq the zero flag, and bpl and bmi the sign of the difference.
        Dim Joukenarray(6) As String

        Joukenarray(0) = "bcs"    'greater or equal
        Joukenarray(1) = "bcc"    'smaller
        Joukenarray(2) = "bne"    'not same
        Joukenarray(3) = "beq"    'same
        Joukenarray(4) = "bpl"    'plus
        Joukenarray(5) = "bmi"    'minus

        ' An empty loop variable becomes "1". That text starts with neither X nor Y, so normal
        ' mode treats it as an address for sta.
        If ComboLoopvari.Text = "" Then ComboLoopvari.Text = "1"

        If Not IsNumeric(Val(ComboLoopvari.Text)) Then
            MsgBox("コンボボックスが数値ではありません")
            ComboLoopvari.Text = ""
            Exit Sub
        End If

        ' Any empty required field aborts with a message and leaves the dialog open for
        ' correction.
        If TextLoopLabel.Text = "" Or ComboLoopvari.Text = "" Or ComboNUM.Text = "" Or ComboJouken.Text = "" Or ComboZoubun.Text = "" Then
            MsgBox("入力データに不備があります。再度見直してください")
            Exit Sub
        End If

        ' Inserting at the selection end keeps selected text intact. The new code goes right after
        ' the selection, or at the caret when nothing is selected.
        insertPos = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim ForeText As String
        Dim ObjLoopText As String
        Dim InsertText As String

        Dim TextX As String
        Dim TextY As String

        Dim TextT As String
        Dim TextS As String

        ForeText = ""
        InsertText = ""
        ObjLoopText = ""

        TextX = ""
        TextY = ""

        TextT = ""
        TextS = ""


        If RadioNormal.Checked = True Then

            ' Only the first character decides the register, so any text starting with X takes the
            ' X path.
            If Mid(ComboLoopvari.Text, 1, 1) = "X" Then

                ' The step is added through A (txa/clc/adc/tax) because the 6502 has no add on X.
                ' Example: init 0, step " 1" and limit " 10" with より小さい give adc #1, cpx #10 and
                ' bcc label. The loop repeats while X < 10 and exits with X = 10.
                ForeText = vbTab & "ldx #" + ComboInit.Text + vbCrLf + TextLoopLabel.Text + vbCrLf + _
                vbTab & "txa " & vbCrLf + _
                vbTab & "clc" & vbCrLf + _
                vbTab & "adc " + Replace("#" & ComboZoubun.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & "tax" & vbCrLf + _
                vbTab & "cpx #" + Replace(" " & ComboNUM.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & Joukenarray(ComboJouken.SelectedIndex) + " " + TextLoopLabel.Text + vbCrLf

            ElseIf Mid(ComboLoopvari.Text, 1, 1) = "Y" Then

                ForeText = vbTab & "ldy #" + ComboInit.Text + vbCrLf + TextLoopLabel.Text + vbCrLf + _
                vbTab & "tya " & vbCrLf + _
                vbTab & "clc" & vbCrLf + _
                vbTab & "adc " + Replace("#" & ComboZoubun.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & "tay" & vbCrLf + _
                vbTab & "cpy #" + Replace(" " & ComboNUM.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & Joukenarray(ComboJouken.SelectedIndex) + " " + TextLoopLabel.Text + vbCrLf

            Else

                ' A carries the count here: clc/adc adds the step, sta writes A to the chosen
                ' address on every pass, and cmp tests A against the limit before the branch.
                ForeText = vbTab & "lda #" + ComboInit.Text + vbCrLf + TextLoopLabel.Text + vbCrLf + _
                vbTab & "clc" + vbCrLf + _
                vbTab & "adc " + Replace("#" & ComboZoubun.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & "sta " + ComboLoopvari.Text + vbCrLf + _
                vbTab & "cmp #" + Replace(" " & ComboNUM.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & Joukenarray(ComboJouken.SelectedIndex) + " " + TextLoopLabel.Text + vbCrLf

            End If
        ElseIf RadioObjLoop.Checked = True Then

            If Mid(ComboLoopvari.Text, 1, 1) = "X" Then

                ' Object mode opens with a blank line and leaves a tab-and-space line after the
                ' label as room for the loop body.
                ForeText = vbCrLf + vbTab & "ldx " + Replace("#" & ComboInit.Text, Space(1), String.Empty) + vbCrLf + _
                TextLoopLabel.Text + vbCrLf + _
                vbTab & " " + vbCrLf

                ' Both conditions must hold, so an unchecked box skips the field whatever Com1
                ' says. Add mode reads the table entry at index x, adds the value with carry
                ' cleared and writes it back.
                If CheckChgX.Checked = True And Com1.Text = "加算する" Then
                    TextX = vbTab & "lda Jiki_X, x" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboX.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_X, x" + vbCrLf
                ElseIf CheckChgX.Checked = True And Com1.Text = "変える" Then
                    ' Set mode overwrites the entry with an immediate value; ComboX " 8" gives lda
                    ' #8 and sta Jiki_X,x.
                    TextX = vbTab & "lda " + Replace("#" & ComboX.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_X,x" + vbCrLf
                End If


                If CheckChgY.Checked = True And Com2.Text = "加算する" Then
                    TextY = vbTab & "lda Jiki_Y, x" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboY.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_Y, x" + vbCrLf
                ElseIf CheckChgY.Checked = True And Com2.Text = "変える" Then
                    TextY = vbTab & "lda " + Replace("#" & ComboY.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_Y,x" + vbCrLf
                End If


                If CheckChgTile.Checked = True And Com3.Text = "加算する" Then
                    TextT = vbTab & "lda Jiki_T, x" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboT.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_T, x" + vbCrLf
                ElseIf CheckChgTile.Checked = True And Com3.Text = "変える" Then
                    TextT = vbTab & "lda " + Replace("#" & ComboT.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_T,x" + vbCrLf
                End If

                If CheckChgStatus.Checked = True And Com4.Text = "加算する" Then
                    TextS = vbTab & "lda Jiki_S, x" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboS.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_S, x" + vbCrLf
                ElseIf CheckChgStatus.Checked = True And Com4.Text = "変える" Then
                    TextS = vbTab & "lda " + Replace("#" & ComboS.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_S,x" + vbCrLf
                End If

                ' The field blocks run in X, Y, T, S order before the counter step. Each pass
                ' updates entry x, then advances x by the step and branches back while the
                ' condition holds.
                ObjLoopText = TextX + TextY + TextT + TextS + vbCrLf + vbTab & "txa" + vbCrLf + _
                vbTab & "clc" & vbCrLf + _
                vbTab & "adc " + Replace("#" & ComboZoubun.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & "tax " & vbCrLf + _
                vbTab & "cpx " + Replace("#" & ComboNUM.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab & Joukenarray(ComboJouken.SelectedIndex) + " " + TextLoopLabel.Text + vbCrLf

            ElseIf Mid(ComboLoopvari.Text, 1, 1) = "Y" Then
                ' Same layout as the X object loop, with every table access indexed by y.
                ForeText = vbCrLf + vbTab & "ldy #" + ComboInit.Text + vbCrLf + _
                TextLoopLabel.Text + vbCrLf + _
                vbTab & " " + vbCrLf

                If CheckChgX.Checked = True And Com1.Text = "加算する" Then
                    TextX = vbTab & "lda Jiki_X, y" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboX.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_X, y" + vbCrLf
                ElseIf CheckChgX.Checked = True And Com1.Text = "変える" Then
                    TextX = vbTab & "lda " + Replace("#" & ComboX.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_X,y" + vbCrLf
                End If


                If CheckChgY.Checked = True And Com2.Text = "加算する" Then
                    TextY = vbTab & "lda Jiki_Y, y" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboY.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_Y, y" + vbCrLf
                ElseIf CheckChgY.Checked = True And Com2.Text = "変える" Then
                    TextY = vbTab & "lda " + Replace("#" & ComboY.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_Y,y" + vbCrLf
                End If


                If CheckChgTile.Checked = True And Com3.Text = "加算する" Then
                    TextT = vbTab & "lda Jiki_T, y" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboT.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_T, y" + vbCrLf
                ElseIf CheckChgTile.Checked = True And Com3.Text = "変える" Then
                    TextT = vbTab & "lda " + Replace("#" & ComboT.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_T,y" + vbCrLf
                End If

                If CheckChgStatus.Checked = True And Com4.Text = "加算する" Then
                    TextS = vbTab & "lda Jiki_S, y" + vbCrLf + _
                    vbTab & "clc" + vbCrLf + _
                    vbTab & "adc " + Replace("#" & ComboS.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_S, y" + vbCrLf
                ElseIf CheckChgStatus.Checked = True And Com4.Text = "変える" Then
                    TextS = vbTab & "lda " + Replace("#" & ComboS.Text, Space(1), String.Empty) + vbCrLf + _
                    vbTab & "sta Jiki_S,y" + vbCrLf
                End If

                ObjLoopText = TextX + TextY + TextT + TextS + vbCrLf + _
                vbTab + "tya" + vbCrLf + _
                vbTab + "clc" + vbCrLf + _
                vbTab + "adc " + Replace("#" & ComboZoubun.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab + "tay " + vbCrLf + _
                vbTab + "cpy " + Replace("#" & ComboNUM.Text, Space(1), String.Empty) + vbCrLf + _
                vbTab + Joukenarray(ComboJouken.SelectedIndex) + " " + TextLoopLabel.Text + vbCrLf

            End If
        End If

        ' In normal mode ObjLoopText stays empty and only ForeText is inserted.
        InsertText = ForeText + ObjLoopText

        ' The whole Text is rebuilt with the new code spliced in. In object mode with a variable
        ' starting with neither X nor Y, both parts stay empty and nothing is added.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, InsertText)

        ' Replacing Text resets the selection, so the caret is put back at the start of the
        ' inserted code and the box is focused and scrolled to it.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()

        ' Hide keeps the form and its field values for the next time it is shown. NesProc is
        ' hidden as well.
        Me.Hide()
        NesProc.Hide()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event calls this method.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Wired to Label6.Click, but the body does nothing.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Wired but empty; the checkbox state is read only when OK builds the text.
    ''' </summary>
    Private Sub CheckChgTile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckChgTile.CheckedChanged

    End Sub

    ''' <summary>
    ''' Wired but empty, like the tile handler.
    ''' </summary>
    Private Sub CheckChgStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckChgStatus.CheckedChanged

    End Sub

    ''' <summary>
    ''' Enables the object-field controls only while this radio is checked.
    ''' RadioNormal_CheckedChanged applies the inverse rule, so when the radios switch together,
    ''' both handlers reach the same state.
    ''' </summary>
    Private Sub RadioObjLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioObjLoop.CheckedChanged

        If RadioObjLoop.Checked = False Then
            CheckChgStatus.Enabled = False
            CheckChgTile.Enabled = False
            CheckChgX.Enabled = False
            CheckChgY.Enabled = False

            ComboS.Enabled = False
            ComboT.Enabled = False
            ComboX.Enabled = False
            ComboY.Enabled = False
            Com1.Enabled = False
            Com2.Enabled = False
            Com3.Enabled = False
            Com4.Enabled = False
        ElseIf RadioObjLoop.Checked = True Then
            CheckChgStatus.Enabled = True
            CheckChgTile.Enabled = True
            CheckChgX.Enabled = True
            CheckChgY.Enabled = True

            ComboS.Enabled = True
            ComboT.Enabled = True
            ComboX.Enabled = True
            ComboY.Enabled = True
            Com1.Enabled = True
            Com2.Enabled = True
            Com3.Enabled = True
            Com4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of RadioObjLoop_CheckedChanged: normal mode disables the per-object checkboxes, value
    ''' combos and add/set choices.
    ''' </summary>
    Private Sub RadioNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioNormal.CheckedChanged
        If RadioNormal.Checked = True Then
            CheckChgStatus.Enabled = False
            CheckChgTile.Enabled = False
            CheckChgX.Enabled = False
            CheckChgY.Enabled = False

            ComboS.Enabled = False
            ComboT.Enabled = False
            ComboX.Enabled = False
            ComboY.Enabled = False
            Com1.Enabled = False
            Com2.Enabled = False
            Com3.Enabled = False
            Com4.Enabled = False
        ElseIf RadioNormal.Checked = False Then
            CheckChgStatus.Enabled = True
            CheckChgTile.Enabled = True
            CheckChgX.Enabled = True
            CheckChgY.Enabled = True

            ComboS.Enabled = True
            ComboT.Enabled = True
            ComboX.Enabled = True
            ComboY.Enabled = True
            Com1.Enabled = True
            Com2.Enabled = True
            Com3.Enabled = True
            Com4.Enabled = True
        End If
    End Sub
End Class
