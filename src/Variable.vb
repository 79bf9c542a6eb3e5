''' <summary>
''' Builds a short 6502 assembly snippet that loads a variable, compares it with a value and
''' branches to a label, then inserts it into Form1's editor. Load fills the condition and direction
''' lists. Button1_Click reads the chosen condition and direction to pick the branch opcode and
''' where the label goes. It then inserts the snippet after the editor's selection and hides this
''' form and NesEvent.
''' </summary>
Public Class Variable
    Public MemAdr As Int32
    Public Jouken As Int32
    ''' <summary>
    ''' Button1_Click matches these exact strings in its Select Case, so renaming an item here must
    ''' be mirrored there.
    ''' </summary>
    Private Sub Variable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox2.Items.Add("以上")
        ComboBox2.Items.Add("小さい")

        ComboBox2.Items.Add("マイナス")
        ComboBox2.Items.Add("プラス")
        ComboBox2.Items.Add("異なる")
        ComboBox2.Items.Add("同じ")
        ComboBox3.Items.Add("前に")
        ComboBox3.Items.Add("後ろ")

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '分岐
        If TextBox2.Text = "" Then
            MsgBox("分岐先が入力されていません")
            Exit Sub
        End If

        ' B holds each condition's inverse, used when the label comes after the block: CMP sets
        ' carry when A is at least the operand, so for "以上" BCC skips the block whenever A is
        ' smaller.
        Dim B(6) As String
        B(0) = "BCC"
        B(1) = "BCS"
        B(2) = "BPL"
        B(3) = "BMI"
        B(4) = "BEQ"
        B(5) = "BNE"
        ' A holds each condition's direct branch, used when the label comes first, so the code
        ' jumps back while the condition holds.
        Dim A(6) As String
        A(0) = "BCS"
        A(1) = "BCC"
        A(2) = "BMI"
        A(3) = "BPL"
        A(4) = "BNE"
        A(5) = "BEQ"
        ' JJ stays 0 if no condition is selected, so the "以上" opcodes are used.
        Dim JJ As Integer
        Select Case ComboBox2.SelectedItem
            Case "以上"
                JJ = 0
            Case "小さい"
                JJ = 1
            Case "マイナス"
                JJ = 2
            Case "プラス"
                JJ = 3
            Case "異なる"
                JJ = 4
            Case "同じ"
                JJ = 5
        End Select
        ' A leading "$" with at most five characters means a memory operand. For "$0300", Mid
        ' keeps "0300" and the code emits "CMP $0300". Anything else becomes an immediate "#"
        ' operand.
        If Mid(TextBox1.Text, 1, 1) = "$" And Len(TextBox1.Text) < 6 Then
            Dim AA As String
            If ComboBox3.SelectedItem = "後ろ" Then
                AA = "	LDA " + TextBox3.Text + vbNewLine + vbTab + "CMP $" + _
                        Mid(TextBox1.Text, 2, 4) + vbNewLine + vbTab + B(JJ) + " " + _
                        TextBox2.Text + vbNewLine + vbTab + ";--------" + _
                        TextBox3.Text + "より" + ComboBox2.SelectedItem + ";処理--------" + vbNewLine + vbNewLine + vbTab + ";--------------------" + vbNewLine + TextBox2.Text + "" + vbNewLine '後ろ
            Else
                ' As in the immediate form, any direction other than "後ろ" puts the label first.
                AA = TextBox2.Text + vbNewLine + vbTab + "LDA " + TextBox3.Text + vbNewLine + vbTab + "CMP $" + _
                        Mid(TextBox1.Text, 2, 4) + vbNewLine + vbTab + A(JJ) + " " + _
                       TextBox2.Text + vbNewLine + vbTab + ";--------" + _
                       TextBox3.Text + "より" + ComboBox2.SelectedItem + ";処理--------" + vbNewLine + vbNewLine + vbTab + ";--------------------" + vbNewLine
            End If
            ' Inserts at the end of the selection, so selected text is kept. With SelectionStart
            ' 10 and SelectionLength 5, the snippet goes in at 15, and the caret is left at its
            ' start.
            Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
            Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, AA)
            Form1.TextBox1.Select(insertPos, 0)
            Form1.TextBox1.Focus()
            Form1.TextBox1.ScrollToCaret()
            Me.Hide()
            NesEvent.Hide()
        Else
            ' Val reads the leading number, and the allowed span covers both signed (-128) and
            ' unsigned (255) byte values.
            If Val(TextBox1.Text) > 255 Then
                MsgBox("判定数値が255を超えてはいけません")
                Exit Sub
            ElseIf Val(TextBox1.Text) < -128 Then
                MsgBox("判定数値が-128を下はいけません")
                Exit Sub
            End If
            Dim AA As String
            If ComboBox3.SelectedItem = "後ろ" Then
                AA = "	LDA " + TextBox3.Text + vbNewLine + vbTab + "CMP #" + TextBox1.Text + vbNewLine + vbTab + B(JJ) + " " + _
                       TextBox2.Text + vbNewLine + vbTab + ";--------" + _
                           ComboBox2.SelectedItem + "処理--------" + vbNewLine + vbNewLine + vbTab + ";--------------------" + vbNewLine + TextBox2.Text + "" + vbNewLine
            Else
                AA = TextBox2.Text + vbNewLine + vbTab + "LDA " + TextBox3.Text + vbNewLine + vbTab + "CMP #" + TextBox1.Text + vbNewLine + vbTab + A(JJ) + " " + _
                       TextBox2.Text + vbNewLine + vbTab + ";--------" + _
                           ComboBox2.SelectedItem + "処理--------" + vbNewLine + vbNewLine + vbTab + ";--------------------" + vbNewLine
            End If
            Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
            Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, AA)
            Form1.TextBox1.Select(insertPos, 0)
            Form1.TextBox1.Focus()
            Form1.TextBox1.ScrollToCaret()
            Me.Hide()
            NesEvent.Hide()
        End If

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Mid(TextBox1.Text, 1, 1) = "$" Then
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub
End Class
