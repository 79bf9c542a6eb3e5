''' <summary>
''' Generates assembly text that either swaps two memory operands or copies one into the other, and
''' inserts it into Form1's main editor at the end of the current selection. Load fills both combo
''' boxes with operand strings and sets the default modes. The radio buttons choose swap or copy,
''' and whether operands come from the combo boxes or the free-text boxes, enabling one pair and
''' disabling the other. Button1 reads these choices, builds the text, inserts it, then hides this
''' form and NesProc.
''' </summary>
Public Class SwapRem
    '無限ループ抑止　調整フラグ 交換しない(スワップ)か代入（Direct)
    Dim DainyuFlag As Integer

    Private Sub SwapRem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        Dim J As Integer

        ' Adds the 256 short-form operands "<$00" to "<$FF" first, then four-digit operands
        ' "$0100" to "$07FF", so the two ranges never overlap.
        For I = 0 To 255
            ComboBox1.Items.Add("<$" & String.Format("{00:X2}", I))
            ComboBox2.Items.Add("<$" & String.Format("{00:X2}", I))
        Next I

        For J = 256 To &H7FF
            ComboBox1.Items.Add("$" & String.Format("{0000:X4}", J))
            ComboBox2.Items.Add("$" & String.Format("{0000:X4}", J))
        Next J

        RadioButton1.Checked = True
        DainyuFlag = 0
        RadioADR.Checked = True

        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        TextBox1.Enabled = False
        TextBox2.Enabled = False

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '処理文字列
        Dim StrPos As Integer
        Dim EditStr As String

        ' The snippet goes at the end of the selection, so selected text is kept and the snippet
        ' follows it; with no selection this is the caret position.
        StrPos = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        EditStr = ""

        If RadioButton1.Checked Then
            If RadioADR.Checked Then
                ' The swap uses the X register as a temporary. For "<$10" and "$0300" it loads
                ' $0300 and saves it in X, copies <$10 into $0300, then stores the saved value
                ' into <$10. Whatever X held before is lost.
                EditStr = "" & _
                        vbTab & "lda " & ComboBox2.Text & vbCrLf & _
                        vbTab & "tax" & vbCrLf & _
                        vbTab & "lda " & ComboBox1.Text & vbCrLf & _
                        vbTab & "sta " & ComboBox2.Text & vbCrLf & _
                        vbTab & "txa" & vbCrLf & _
                        vbTab & "sta " & ComboBox1.Text & vbCrLf

            Else
                EditStr = "" & _
                        vbTab & "lda " & TextBox2.Text & vbCrLf & _
                        vbTab & "tax" & vbCrLf & _
                        vbTab & "lda " & TextBox1.Text & vbCrLf & _
                        vbTab & "sta " & TextBox2.Text & vbCrLf & _
                        vbTab & "txa" & vbCrLf & _
                        vbTab & "sta " & TextBox1.Text & vbCrLf
            End If

        ElseIf RadioButton2.Checked Then
            If RadioADR.Checked Then
                ' Copy mode picks the addressing from the source text. A "$" or "<$" prefix loads
                ' from memory, and a plain number gets "#" for an immediate load, so "5" becomes
                ' lda #5. Any other text leaves EditStr empty, so nothing is inserted.
                If Mid(ComboBox1.Text, 1, 1) = "$" Then
                    EditStr = "" & _
                            vbTab & "lda " & ComboBox1.Text & vbCrLf & _
                            vbTab & "sta " & ComboBox2.Text & vbCrLf
                ElseIf Mid(ComboBox1.Text, 1, 2) = "<$" Then
                    EditStr = "" & _
                            vbTab & "lda " & ComboBox1.Text & vbCrLf & _
                            vbTab & "sta " & ComboBox2.Text & vbCrLf

                ElseIf IsNumeric(ComboBox1.Text) Then
                    EditStr = "" & _
                        vbTab & "lda #" & ComboBox1.Text & vbCrLf & _
                        vbTab & "sta " & ComboBox2.Text & vbCrLf
                End If
            Else
                EditStr = "" & _
                        vbTab & "lda " & TextBox1.Text & vbCrLf & _
                        vbTab & "sta " & TextBox2.Text & vbCrLf
            End If

        End If

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(StrPos, EditStr)
        ' Puts the caret back at the start of the inserted text with nothing selected.
        Form1.TextBox1.Select(StrPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Each change to either radio button flips bit 0 of DainyuFlag.
        DainyuFlag = (DainyuFlag Xor 1)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        DainyuFlag = (DainyuFlag Xor 1)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub RadioNUM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioNUM.CheckedChanged
        ' In free-text mode only the text boxes accept input.
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        TextBox1.Enabled = True
        TextBox2.Enabled = True
    End Sub

    Private Sub RadioADR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioADR.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        TextBox1.Enabled = False
        TextBox2.Enabled = False
    End Sub
End Class
