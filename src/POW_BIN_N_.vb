''' <summary>
''' Builds a short assembly snippet that loads a chosen address, masks the accumulator down to its
''' remainder by a power of two and stores it back, then inserts the snippet into Form1.TextBox1.
''' Load fills the address list. Button1 checks that an address and a divisor are chosen, writes the
''' text at the end of the current selection, and hides this form and NesProc. The radio-button
''' handlers only record an index in selnum.
''' </summary>
Public Class POW_BIN_N_
    Dim selnum As Integer
    Private Sub POW_BIN_N__Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Addresses 0 to 255 are listed with a < prefix and two hex digits, so 10 becomes <$0A;
        ' higher ones up to 2047 get four digits, so 256 becomes $0100.
        For i = 0 To 255
            ComboBox1.Items.Add("<$" & String.Format("{00:X2}", i))
        Next
        For i = 256 To 2047
            ComboBox1.Items.Add("$" & String.Format("{0000:X4}", i))
        Next
        selnum = 0

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an empty address is rejected; typed text that is not in the list passes unchanged
        ' into the output.
        If ComboBox1.Text = "" Then
            MsgBox("コンボボックスが記載不十分です")
            Exit Sub
        End If
        If RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton3.Checked = False And _
            RadioButton4.Checked = False And RadioButton5.Checked = False And RadioButton6.Checked = False And _
                RadioButton7.Checked = False And RadioButton8.Checked = False Then
            MsgBox("どこもチェックされてません。")
            Exit Sub
        End If

        ' Inserting after the selection keeps any selected text rather than replacing it.
        Dim strPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim struby, stry, strb As String
        stry = ""
        Dim checks As Boolean() = New Boolean(8) {}
        checks(0) = RadioButton1.Checked
        checks(1) = RadioButton2.Checked
        checks(2) = RadioButton3.Checked
        checks(3) = RadioButton4.Checked
        checks(4) = RadioButton5.Checked
        checks(5) = RadioButton6.Checked
        checks(6) = RadioButton7.Checked
        checks(7) = RadioButton8.Checked
        ' Each mask is one less than a power of two, so index i masks with 2^(i+1)-1; index 2
        ' gives and #7, the remainder by 8.
        Dim masks As Integer() = New Integer(9) {}
        masks(0) = 1
        masks(1) = 3
        masks(2) = 7
        masks(3) = 15
        masks(4) = 31
        masks(5) = 63
        masks(6) = 127
        masks(7) = 255
        ' Every checked entry overwrites stry rather than appending, so only the last checked
        ' index in loop order reaches the output.
        For i = 0 To 7
            If checks(i) = True Then
                stry = vbTab & ";--------Aを" & Str(masks(i) + 1) & "で割った余り--------" & vbCrLf
                stry = stry & vbTab & "lda " & ComboBox1.Text & vbCrLf
                stry = stry & vbTab & "and #" & Str(masks(i)) & vbCrLf

            End If
        Next
        struby = vbTab & "sta " & ComboBox1.Text & vbCrLf & vbTab & ";------------------------------"
        strb = stry + struby
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(strPos, strb)
        ' Leaves the caret at the start of the inserted snippet.
        Form1.TextBox1.Select(strPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        selnum = 7
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        selnum = 6

    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        selnum = 5


    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        selnum = 4


    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        selnum = 3


    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        selnum = 2

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        selnum = 1

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        selnum = 0
    End Sub
End Class
