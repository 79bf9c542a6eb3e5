Public Class BGOBJ_Show
    ''' <summary>
    ''' Each of these flags starts at 0 and is flipped by its checkbox's change handler, so it
    ''' matches the box's Checked state only while the box starts out unchecked.
    ''' </summary>
    Dim v_blank2 As Integer
    Dim bg As Integer
    Dim obj As Integer
    'ture or false
    Dim VramInc As Integer 'ver 0.2 VRAMインクリメント
    Dim ShowName As Integer
    Dim ColorType As Integer

    Private Sub CheckShowBG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckShowBG.CheckedChanged
        ' XOR with 1 flips between 0 and 1, so each change swaps the label between the two texts
        ' below.
        bg = bg Xor 1 '反転
        If (bg = 0) Then
            CheckShowBG.Text = "BG非表示"

        ElseIf (bg = 1) Then
            CheckShowBG.Text = "BG表示"

        End If
    End Sub

    ''' <summary>
    ''' The labels set here are the texts for the unchecked state, matching the flag value 0.
    ''' </summary>
    Private Sub BGOBJ_Show_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckShowBG.Text = "BG非表示"
        CheckShowOBJ.Text = "スプライト非表示"
        CheckVBlank.Text = "VBlank割り込み不可"
        CheckVRAMINC.Text = "VRAMインクリメント+1" 'ver0.2
        '
        For i As Integer = 0 To 3
            ' Str adds a leading space, so the items read " 0" to " 3"; the click handler uses
            ' SelectedIndex, not this text.
            ComboShowNamePage.Items.Add(Str(i))
        Next

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty combo stops before anything is inserted into Form1's editor.
        If (ComboShowNamePage.Text = "") Then
            MsgBox("comboboxが記載不十分です")
            Exit Sub
        End If


        ' The block goes after the end of the current selection, so the selected text is kept.
        Dim saki As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim up(8) As String
        Dim down(8) As String


        If (CheckVBlank.Checked = True) Then
            up(0) = "1"
            'ver 0.2V_Blankフラグ
        Else
            up(0) = "0"
        End If

        ' Typed text that matches no item leaves SelectedIndex at -1, which the Case Else below
        ' rejects.
        Dim ShowPage As Integer = ComboShowNamePage.SelectedIndex
        Dim shownumber As String = ""

        ' These fixed bits fill positions 1 to 4 of the string sent to $2000.
        up(1) = "1"
        up(2) = "0"
        up(3) = "0"
        up(4) = "1"

        'ver0.2ここ番号がミスってた(0から順にナンバーつける)
        Select Case ShowPage
            ' The page index becomes two binary digits, for example page 2 gives "10", which fill
            ' the last two positions.
            Case 0
                shownumber = "00"
            Case 1
                shownumber = "01"
            Case 2
                shownumber = "10"
            Case 3
                shownumber = "11"
            Case Else
                MsgBox("エラー!!ComboBoxに適切な値(0～3)を入力してください")
                Exit Sub
        End Select

        If CheckVRAMINC.Checked = True Then
            up(5) = "1"
        Else
            up(5) = "0"
        End If

        ' With VBlank checked, page 2 and +32 increment, this is "1"+"1"+"0"+"0"+"1"+"1"+"10" =
        ' "11001110", one character per bit, highest first.
        Dim _Up As String = up(0) & up(1) & up(2) & up(3) & up(4) & up(5) & shownumber


        '--------------------------------------------------------------------------------------------
        down(0) = "000"

        If CheckShowOBJ.Checked = True Then
            down(3) = "1"
        Else
            down(3) = "0"
        End If

        If CheckShowBG.Checked = True Then
            down(4) = "1"
        Else
            down(4) = "0"
        End If

        down(5) = "0"
        down(6) = "0"

        ' This bit follows the ColorType flag rather than CheckColor.Checked.
        If ColorType = 0 Then
            down(7) = "0"
        Else
            down(7) = "1"
        End If

        Dim _down As String = down(0) + down(3) + down(4) + down(5) + down(6) + down(7)
        '--------------------------------------------------------------------------------------------
        Dim message As String = "	--------VRAM Setting I/O Begin------" + vbCrLf + _
                                "	lda " + Replace("#%" + _Up, Space(1), String.Empty) + vbCrLf + _
                                "	sta $2000" + vbCrLf + _
                                "	lda #%" + _down + vbCrLf + _
                                "	sta $2001" + vbCrLf + _
                                "	--------VRAM Setting I/O End--------" + vbCrLf

        ' The assembly writes the two binary strings with lda/sta to $2000 and $2001, the NES PPU
        ' control and mask registers.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(saki, message)
        ' Leaves the caret at the start of the inserted block, with nothing selected.
        Form1.TextBox1.Select(saki, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()

        ' The generator closes both this form and NesProc after inserting.
        Me.Hide()
        NesProc.Hide()
    End Sub

    Private Sub CheckVBlank_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVBlank.CheckedChanged
        '反転
        v_blank2 = v_blank2 Xor 1


        If (v_blank2 = 0) Then
            CheckVBlank.Text = "V_Blank割り込み不可"


        ElseIf (v_blank2 = 1) Then
            CheckVBlank.Text = "V_Blank割り込み可能"
        End If

    End Sub

    Private Sub CheckShowOBJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckShowOBJ.CheckedChanged
        obj = obj Xor 1

        If (obj = 0) Then
            CheckShowOBJ.Text = "スプライト非表示"

        ElseIf (obj = 1) Then
            CheckShowOBJ.Text = "スプライト表示"

        End If

    End Sub

    Private Sub CheckVRAMINC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVRAMINC.CheckedChanged

        VramInc = VramInc Xor 1

        If (VramInc = 0) Then
            CheckVRAMINC.Text = "VRAMインクリメント+1"

        ElseIf (VramInc = 1) Then
            CheckVRAMINC.Text = "VRAMインクリメント+32"

        End If


    End Sub

    Private Sub CheckColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckColor.CheckedChanged
        'カラーの種類を指定
        ColorType = ColorType Xor 1

        If ColorType = 0 Then
            CheckColor.Text = "カラー"

        ElseIf ColorType = 1 Then
            CheckColor.Text = "モノクロ"

        End If


    End Sub
End Class
