''' <summary>
''' A form that turns two operands and an operator chosen in a combo box into 6502 assembly lines
''' and inserts them into Form1's TextBox1. Load fills the operator list. Button1 checks the input,
''' builds an LDA line followed by the operation, optionally appends a store, inserts the text after
''' the current selection, returns focus to Form1, and hides this form and NesProc. Button2 only
''' hides the form. Operands are pasted exactly as typed rather than as the parsed numbers, so
''' prefixes such as # or $ reach the output unchanged.
''' </summary>
Public Class Calc
    Dim OP As Integer 'コンボボックスのトラブル防止用
    Dim NUM1 As Integer '実計算用
    Dim NUM2 As Integer '実計算用

    Private Sub Calc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ComboOP.Items.Add("+")
        Me.ComboOP.Items.Add("-")
        Me.ComboOP.Items.Add("xor")
        Me.ComboOP.Items.Add("and")
        Me.ComboOP.Items.Add("or")
        Me.ComboOP.Items.Add("<<")
        Me.ComboOP.Items.Add(">>")
        Me.ComboOP.Items.Add("反転")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If TextA.Text = "" Then
            MsgBox("テキストボックス1が入力されていません")
            Exit Sub
        ElseIf TextB.Text = "" Then
            MsgBox("テキストボックス2が入力されていません")
            Exit Sub
        ElseIf ComboOP.SelectedIndex = -1 Then
            MsgBox("コンボボックスが選ばれていません。")
            Exit Sub
        End If

        ' Val reads only the leading numeric part of the text, so "12abc" gives 12 and non-numeric
        ' text gives 0.
        NUM1 = CInt(Val(TextA.Text))
        NUM2 = CInt(Val(TextB.Text))
        If (NUM1 > 65356 Or NUM2 > 65356) Then
            MsgBox("65356を超えてはいけません")
        End If
        If (NUM1 < -128 Or NUM2 < -128) Then
            MsgBox("-128より下はいけません")
        End If


        ' Inserting after the end of the selection keeps any selected text and places the new code
        ' after it. With no selection, this is the caret position.
        Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim TEXT2 As String = ""
        Dim TEXT3 As String = ""

        If ComboOP.Text = "+" Then
            ' clc clears the carry before adc so that a leftover carry is not added. sec sets it
            ' before sbc so that no extra borrow is subtracted.
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "clc" & vbCrLf & ControlChars.Tab & "adc " & TextB.Text & vbCrLf

        ElseIf ComboOP.Text = "-" Then
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "sec" & vbCrLf & ControlChars.Tab & "sbc " & TextB.Text & vbCrLf

        ElseIf ComboOP.Text = "xor" Then
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "eor " & TextB.Text & vbCrLf

        ElseIf ComboOP.Text = "and" Then
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "and " & TextB.Text & vbCrLf

        ElseIf ComboOP.Text = "or" Then
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "ora " & TextB.Text & vbCrLf

        ElseIf ComboOP.Text = "<<" Then
            ' The shift operations use only the first operand: asl a and lsr a shift the
            ' accumulator by one bit.
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "asl a" & vbCrLf

        ElseIf ComboOP.Text = ">>" Then
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "lsr a" & vbCrLf

        ElseIf ComboOP.Text = "反転" Then
            ' Produces the two's-complement negation. Inverting with eor #$FF and adding 1 turns 5
            ' into $FA and then $FB, which is -5.
            TEXT2 = ControlChars.Tab & "LDA " & TextA.Text & vbCrLf & ControlChars.Tab & "eor #$FF " & vbCrLf & ControlChars.Tab & "clc" & vbCrLf & ControlChars.Tab & "adc #1" & vbCrLf
        End If

        If CheckBox1.Checked = True Then
            ' When the box is checked, the result is stored back to the location named by the
            ' first operand.
            TEXT3 = ControlChars.Tab & "sta " & TextA.Text & vbCrLf
        End If

        Dim TEXT00 As String = TEXT2 + TEXT3

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, TEXT00)
        ' Assigning Text resets the selection, so the caret is put back at the start of the
        ' inserted code before scrolling to it.
        Form1.TextBox1.Select(insertPos, 0)
        'こっからしたがForm1への移動処理
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Hide()
        NesProc.Hide()
    End Sub


    Private Sub ComboOP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboOP.SelectedIndexChanged

    End Sub

    Private Sub ComboOP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboOP.TextChanged
        OP = ComboOP.SelectedIndex
    End Sub
End Class
