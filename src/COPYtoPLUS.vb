''' <summary>
''' Builds an accumulator copy (LDA then STA) or, if copy isn't chosen, a clear-carry add of 8, 16
''' or 24 from the source and destination fields. It inserts that text into Form1's TextBox1, then
''' hides this form and NesProc.
''' </summary>
Public Class COPYtoPLUS

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The code goes after the end of the selection, so selected text is kept.
        Dim INSLOCAL As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim INS As String = ""
        If RadioCOPY.Checked = True Then
            INS = vbTab + "LDA " + TextSRC.Text + vbNewLine + vbTab + "STA " + TextDEST.Text + vbNewLine
        Else
            ' Any text other than 8, 16 or 24 leaves INS empty, so nothing is inserted, but both
            ' forms still hide.
            Select Case ComboVALUE.Text
                ' For example, source src and destination dst give four tab-indented lines: LDA
                ' src, clc, adc #8, STA dst.
                Case "8" : INS = vbTab + "LDA " + TextSRC.Text + vbNewLine + vbTab + "clc" + vbNewLine + vbTab + "adc #8" + vbNewLine + vbTab + "STA " + TextDEST.Text + vbNewLine
                Case "16" : INS = vbTab + "LDA " + TextSRC.Text + vbNewLine + vbTab + "clc" + vbNewLine + vbTab + "adc #16" + vbNewLine + vbTab + "STA " + TextDEST.Text + vbNewLine
                Case "24" : INS = vbTab + "LDA " + TextSRC.Text + vbNewLine + vbTab + "clc" + vbNewLine + vbTab + "adc #24" + vbNewLine + vbTab + "STA " + TextDEST.Text + vbNewLine
            End Select
        End If
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(INSLOCAL, INS)
        ' Replacing Text loses the caret, so it goes back to the insertion point, before the new
        ' lines.
        Form1.TextBox1.Select(INSLOCAL, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub

    Private Sub COPYtoPLUS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboVALUE.Items.Add("8")
        ComboVALUE.Items.Add("16")
        ComboVALUE.Items.Add("24")
    End Sub
End Class
