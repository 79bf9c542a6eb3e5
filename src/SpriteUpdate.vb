''' <summary>
''' Builds four lda/sta assembly pairs from the dialog's fields, inserts them into Form1's main text
''' box after the current selection, then hides this dialog and NesProc.
''' </summary>
Public Class SpriteUpdate

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Only the four destination names are required; an empty value field still yields a bare
        ' "lda #".
        If TextVariaP.Text = "" Or TextVariaT.Text = "" Or TextVariaX.Text = "" Or TextVariaY.Text = "" Then

            MsgBox("TextBoxに入力されていません")
            Exit Sub

        End If

        ' Inserting after the selection keeps any selected text intact.
        Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim TextAdd As String

        TextAdd = "	lda #" + TextPal.Text + vbCrLf + "	sta " + TextVariaP.Text + vbCrLf + "	lda #" + TextOBJNum.Text + vbCrLf + "	sta " + TextVariaT.Text + vbCrLf + "	lda #" + TextX.Text + vbCrLf + "	sta " + TextVariaX.Text + vbCrLf + "	lda #" + TextY.Text + vbCrLf + "	sta " + TextVariaY.Text + vbCrLf

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, TextAdd)
        ' The caret returns to the start of the inserted block.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()

        Me.Hide()
        NesProc.Hide()

    End Sub
End Class
