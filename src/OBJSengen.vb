''' <summary>
''' Inserts names for the four bytes of one sprite in the $0300 sprite page, in the order Y, tile,
''' attribute, X.
''' </summary>
Public Class OBJSengen

    Private Sub OBJSengen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 63
            ' Str gives a leading space for non-negative numbers, so item 5 reads " 5". Button1
            ' uses SelectedIndex, so that space never reaches the output.
            ComboBox1.Items.Add(Str(i))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or ComboBox1.SelectedIndex = -1 Then
            MsgBox("オブジェクト名かスプライト番号が入力されていません")
            Exit Sub
        End If

        Dim pos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim n As Integer = ComboBox1.SelectedIndex
        ' For name "Ship" and sprite 2, this gives Ship_Y = $0300+4*2 through Ship_X = $0303+4*2,
        ' leaving the sum to the assembler.
        Dim s As String = _
            TextBox1.Text & "_Y = $0300+4*" & n & vbCrLf & _
            TextBox1.Text & "_T = $0301+4*" & n & vbCrLf & _
            TextBox1.Text & "_S = $0302+4*" & n & vbCrLf & _
            TextBox1.Text & "_X = $0303+4*" & n & vbCrLf

        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(pos, s)
        Form1.TextBox1.Select(pos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub
End Class
