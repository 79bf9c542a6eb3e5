''' <summary>
''' Inserts a test of one newly pressed key; when it is not pressed the code skips to the label.
''' </summary>
Public Class JOYPAD

    ''' <summary>
    ''' Button1 maps keys by ComboBox1.Text, not by position, so reordering these items changes no
    ''' output.
    ''' </summary>
    Private Sub JOYPAD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("A")
        ComboBox1.Items.Add("B")
        ComboBox1.Items.Add("sel")
        ComboBox1.Items.Add("stt")
        ComboBox1.Items.Add("up")
        ComboBox1.Items.Add("down")
        ComboBox1.Items.Add("right")
        ComboBox1.Items.Add("left")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks SelectedIndex rather than Text, so a key must be chosen from the list; -1 means
        ' none is chosen.
        If ComboBox1.SelectedIndex = -1 Or TextBox1.Text = "" Then
            MsgBox("キーかラベル名が入力されていません")
            Exit Sub
        End If

        ' The constants are the ones LinerSearch uses for the same keys.
        Dim key As String = ""
        Select Case ComboBox1.Text
            Case "A"
                key = "JOY_A"
            Case "B"
                key = "JOY_B"
            Case "sel"
                key = "JOY_SELECT"
            Case "stt"
                key = "JOY_START"
            Case "up"
                key = "JOY_UP"
            Case "down"
                key = "JOY_DOWN"
            Case "left"
                key = "JOY_LEFT"
            Case "right"
                key = "JOY_RIGHT"
        End Select

        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        ' Example for "up" and label "skip": lda <PadDownOneTime, and #JOY_UP, beq skip, then the
        ' placeholder comment and a blank line, then "skip" on its own line. A zero result from
        ' the and means the key was not newly pressed, so the branch jumps over the space left for
        ' the pressed-key code.
        Dim s As String = vbTab & "lda <PadDownOneTime" & vbCrLf & vbTab & "and #" & key & vbCrLf & _
            vbTab & "beq " & TextBox1.Text & vbCrLf & _
            vbTab & ";--------" & ComboBox1.Text & "が押されたときの処理--------" & vbCrLf & vbCrLf & _
            TextBox1.Text & vbCrLf

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        ' Hides NesEvent as well, where the other helpers here hide NesProc.
        Me.Hide()
        NesEvent.Hide()
    End Sub
End Class
