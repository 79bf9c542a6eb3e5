''' <summary>
''' Dialog that builds a 6502 assembly snippet setting the NES background nametable and scroll, and
''' inserts it into Form1.TextBox1. Load fills the nametable list with four quadrants and the X and
''' Y lists with -128 to 127. The button handler checks the three boxes are filled, then emits a
''' $2000 write, a $2002 read, and X then Y writes to $2005.
''' </summary>
Public Class BGScroll
    'NES-BGの表示の開始位置を変更します
    'BGのx方向、y方向、開始位置のnametableとページを指定すれば、フローを
    'フォームに追え加します
    Dim zerobomb As Integer
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Xor 1 flips the flag between 0 and 1; it starts at 0, the Integer default.
        zerobomb = zerobomb Xor 1
        If zerobomb = 0 Then
            CheckBox1.Text = "0爆弾ではない"
        Else
            CheckBox1.Text = "0爆弾セット"
        End If
    End Sub


    Private Sub BGScroll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nametable(4) As String
        nametable(0) = "左上"
        nametable(1) = "右上"
        nametable(2) = "左下"
        nametable(3) = "右下"

        For count = 0 To 3
            ' Str puts a space before non-negative numbers, giving items such as "左上 0"; the item
            ' index 0–3 is the nametable number.
            ComboBox1.Items.Add(nametable(count) & Str(count))
        Next
        ComboBox1.SelectedIndex = 0
        Dim i As Integer
        For i = -128 To 127
            ComboBoxX.Items.Add(i)
            ComboBoxY.Items.Add(i)
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" Or ComboBoxX.Text = "" Or ComboBoxY.Text = "" Then
            MsgBox("記載不十分です")
        Else
            ' The snippet goes after the current selection, so the selected text is kept.
            Dim start As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
            Dim nametable(4) As String
            nametable(0) = "00"
            nametable(1) = "01"
            nametable(2) = "02"
            nametable(3) = "03"
            Dim bg As String
            ' Text starting with "$" is used as an address operand, not an immediate.
            If Mid(ComboBox1.Text, 1, 1) = "$" Then
                bg = vbTab & "LDA " & ComboBox1.Text & vbCrLf & vbTab & "STA $2000" & vbCrLf
            ElseIf ComboBox1.SelectedIndex = -1 Then
                ' Other typed text is an immediate value for $2000.
                bg = vbTab & "LDA #" & ComboBox1.Text & vbCrLf & vbTab & "STA $2000" & vbCrLf
            Else
                ' ORing the index into the low two bits picks the nametable, e.g. index 2 gives
                ' %01001010.
                bg = vbTab & "LDA #%01001000" & vbCrLf & vbTab & "ORA #" & nametable(ComboBox1.SelectedIndex) & vbCrLf & vbTab & "STA $2000" & vbCrLf
            End If
            ' Reading $2002 resets the PPU write latch so the first $2005 write is X.
            Dim bomb As String = vbTab & "LDA $2002" & vbCrLf

            Dim xH As String
            If Mid(ComboBoxX.Text, 1, 1) = "$" Then
                xH = vbTab & "LDX " & ComboBoxX.Text & vbCrLf
            Else
                ' Val reads the leading number (0 if none), so "5" becomes "LDX # 5" and "-3"
                ' becomes "LDX #-3".
                xH = vbTab & "LDX #" & Str(Val(ComboBoxX.Text)) & vbCrLf
            End If

            Dim xL As String = vbTab & "STX $2005" & vbCrLf

            Dim yH As String
            If Mid(ComboBoxY.Text, 1, 1) = "$" Then
                yH = vbTab & "LDY " & ComboBoxY.Text & vbCrLf
            Else
                yH = vbTab & "LDY #" & Str(Val(ComboBoxY.Text)) & vbCrLf
            End If

            Dim yL As String = vbTab & "STY $2005" & vbCrLf


            Dim InsertText As String = bg & bomb & xH & xL & yH & yL
            Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(start, InsertText)
            Form1.TextBox1.Select(start, 0)
            Form1.TextBox1.Focus()
            Form1.TextBox1.ScrollToCaret()
            Hide()
            NesProc.Hide()
        End If
    End Sub
End Class
