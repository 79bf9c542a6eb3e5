''' <summary>
''' Turns the values picked in this form's combo boxes into lines of 6502-style assembly and inserts
''' them into Form1.TextBox1, just after the current selection. Button1 builds a call to WriteBG,
''' with optional scroll writes and optional writes to $2001 around it. Button2 stores X and Y into
''' WX and WY, calls SetRead, then writes two scroll values to $2005. Both handlers use the same
''' operand rule, then hide this form and NesProc. The load handler fills the combo lists.
''' </summary>
Public Class BGWrite

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '設定しているカスール位置取得
        Dim insertPos As Integer

        ' All five fields must be non-empty, including both scroll boxes, even when CheckScroll is
        ' off; otherwise the handler shows a message and inserts nothing.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Or ComboScrollX.Text = "" Or ComboScrollY.Text = "" Then
            MsgBox("記載不十分です")
            Exit Sub
        End If

        ' The insert point is the end of the selection, so any selected text is kept and the new
        ' code goes after it.
        insertPos = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim Content As String
        Dim Str0 As String
        Dim Str1 As String
        Dim Str2 As String
        Dim Str3 As String

        Str0 = ""

        ' When CheckCLS is on, one $2001 write goes before the WriteBG call and a second one goes
        ' after the scroll lines (Str13), so the block is wrapped by the pair.
        If CheckCLS.Checked = True Then
            Str0 = vbTab & "lda #%00000110" & vbCrLf & vbTab & "sta $2001" & vbCrLf
        End If

        ' Text starting with "$" is used as a memory operand without "#". Any other text gets "#",
        ' whether or not IsNumeric accepts it. For example, "$10" gives "LDX $10" and "5" gives
        ' "LDX #5".
        If Mid(ComboBox1.Text, 1, 1) = "$" Then
            Str1 = "LDX " & ComboBox1.Text
        Else
            If IsNumeric(ComboBox1.Text) Then
                Str1 = "LDX #" & ComboBox1.Text
            Else
                Str1 = "LDX #" + ComboBox1.Text
            End If
        End If

        If Mid(ComboBox2.Text, 1, 1) = "$" Then
            Str2 = "LDY " & ComboBox2.Text
        Else
            If IsNumeric(ComboBox2.Text) Then
                Str2 = "LDY #" & ComboBox2.Text
            Else
                Str2 = "LDY #" + ComboBox2.Text
            End If
        End If

        If Mid(ComboBox3.Text, 1, 1) = "$" Then
            Str3 = "LDA " & ComboBox3.Text
        Else
            If IsNumeric(ComboBox3.Text) Then
                Str3 = "LDA #" & ComboBox3.Text
            Else
                Str3 = "LDA #" + ComboBox3.Text
            End If
        End If


        Dim Str10 As String
        Dim Str11 As String
        Dim Str12 As String
        Dim Str14 As String

        Str10 = ""

        ' X, Y and A are loaded before "JSR WriteBG", so the register setup always comes first in
        ' the output.
        Str14 = vbTab & Str0 & vbCrLf & vbTab & Str1 & vbCrLf & vbTab & Str2 & vbCrLf & vbTab & Str3 & vbCrLf & vbTab & "JSR WriteBG" & vbCrLf

        ' The literal item "ScrollX" is the one non-"$" choice that gets no "#". It becomes "LDA
        ' <ScrollX" instead.
        If Mid(ComboScrollX.Text, 1, 1) = "$" Then
            Str10 = "LDA " & ComboScrollX.Text
        Else
            If IsNumeric(ComboScrollX.Text) Then
                Str10 = "LDA #" & ComboScrollX.Text
            Else
                If ComboScrollX.Text = "ScrollX" Then
                    Str10 = "LDA <ScrollX"
                Else
                    Str10 = "LDA #" + ComboScrollX.Text
                End If
            End If
        End If

        If Mid(ComboScrollY.Text, 1, 1) = "$" Then
            Str11 = "LDA " & ComboScrollY.Text
        Else
            If IsNumeric(ComboScrollY.Text) Then
                Str11 = "LDA #" & ComboScrollY.Text
            Else
                If ComboScrollY.Text = "ScrollY" Then
                    Str11 = "LDA <ScrollY"
                Else
                    Str11 = "LDA #" + ComboScrollY.Text
                End If
            End If
        End If

        Str12 = ""

        ' When on, $2005 is written twice, first with the X value and then with the Y value, each
        ' loaded into A just before its store.
        If CheckScroll.Checked = True Then
            Str12 = vbTab & Str10 & vbCrLf & vbTab & "sta $2005" & vbCrLf & vbTab & Str11 & vbCrLf & vbTab & "sta $2005" & vbCrLf
        End If

        Dim Str13 As String

        Str13 = ""

        If CheckCLS.Checked = True Then
            Str13 = vbTab & "lda #%00011110" & vbCrLf & vbTab & "sta $2001" & vbCrLf
        End If

        ' The final order is the register loads and call, then the scroll writes, then the closing
        ' $2001 write. Parts that are switched off add nothing.
        Content = Str14 + Str12 + Str13

        '現在のカーソル位置に指定文字を挿入
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, Content)
        ' The whole Text is replaced, so the caret is put back at insertPos (the start of the new
        ' code) with no selection, and the box is scrolled to it.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()

        ' NesProc is hidden too, so both forms close once the code is inserted.
        Me.Hide()
        NesProc.Hide()

    End Sub

    Private Sub BGWrite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim k As Integer

        ' Str(k) gives non-negative numbers a leading space, so an item such as " 5" fails the "$"
        ' test. It still passes IsNumeric and becomes "LDX # 5".
        For k = 0 To 31
            ComboBox1.Items.Add(Str(k))
            ComboBox2.Items.Add(Str(k))
        Next

        For k = 0 To 255
            ComboBox3.Items.Add(Str(k))
        Next

        ' "ScrollX" and "ScrollY" are added first, so each is the top item of its list, above the
        ' numbers 0 to 255.
        ComboScrollX.Items.Add("ScrollX")
        For k = 0 To 255
            ComboScrollX.Items.Add(Str(k))
        Next
        ComboScrollY.Items.Add("ScrollY")
        For k = 0 To 255
            ComboScrollY.Items.Add(Str(k))
        Next


    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '設定しているカスール位置取得
        Dim insertPos As Integer

        ' ComboBox3 is not checked here, unlike in Button1.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboScrollX.Text = "" Or ComboScrollY.Text = "" Then
            MsgBox("記載不十分です")
            Exit Sub
        End If

        insertPos = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim Str1 As String
        Dim Str2 As String
        Dim Str3 As String
        Dim Str10 As String
        Dim Str11 As String

        ' The same "$" or "#" rule as Button1 applies to each operand.
        If Mid(ComboBox1.Text, 1, 1) = "$" Then
            Str1 = "LDX " & ComboBox1.Text
        Else
            If IsNumeric(ComboBox1.Text) Then
                Str1 = "LDX #" & ComboBox1.Text
            Else
                Str1 = "LDX #" + ComboBox1.Text
            End If
        End If

        If Mid(ComboBox2.Text, 1, 1) = "$" Then
            Str2 = "LDY " & ComboBox2.Text
        Else
            If IsNumeric(ComboBox2.Text) Then
                Str2 = "LDY #" & ComboBox2.Text
            Else
                Str2 = "LDY #" + ComboBox2.Text
            End If
        End If

        If Mid(ComboBox3.Text, 1, 1) = "$" Then
            Str3 = "LDA " & ComboBox3.Text
        Else
            If IsNumeric(ComboBox3.Text) Then
                Str3 = "LDA #" & ComboBox3.Text
            Else
                Str3 = "LDA #" + ComboBox3.Text
            End If
        End If

        ' Here the scroll values go through X ("LDX"/"stx") and not A. "ScrollX" becomes "LDX
        ' <ScrollX".
        If Mid(ComboScrollX.Text, 1, 1) = "$" Then
            Str10 = "LDX " & ComboScrollX.Text
        Else
            If IsNumeric(ComboScrollX.Text) Then
                Str10 = "LDX #" & ComboScrollX.Text
            Else
                If ComboScrollX.Text = "ScrollX" Then
                    Str10 = "LDX <ScrollX"
                Else
                    Str10 = "LDX #" + ComboScrollX.Text
                End If
            End If
        End If

        If Mid(ComboScrollY.Text, 1, 1) = "$" Then
            Str11 = "LDX " & ComboScrollY.Text
        Else
            If IsNumeric(ComboScrollY.Text) Then
                Str11 = "LDX #" & ComboScrollY.Text
            Else
                If ComboScrollY.Text = "ScrollY" Then
                    Str11 = "LDX <ScrollY"
                Else
                    Str11 = "LDX #" + ComboScrollY.Text
                End If
            End If
        End If

        Dim Str8 As String
        ' WX and WY are stored before "JSR SetRead", and the two $2005 writes come after the call,
        ' X value first and then Y value.
        Str8 = vbTab & Str1 & vbCrLf & vbTab & "STX WX" & vbCrLf & vbTab & Str2 & vbCrLf & vbTab & "STY WY" & vbCrLf & vbTab & "JSR SetRead" & vbCrLf & vbTab & Str10 & vbCrLf & vbTab & "stx $2005" & vbCrLf & vbTab & Str11 & vbCrLf & vbTab & "stx $2005" & vbCrLf

        '現在のカーソル位置に指定文字を挿入
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, Str8)
        ' As in Button1, the caret is put at the start of the inserted text after the Text is
        ' rebuilt.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()

        Me.Hide()
        NesProc.Hide()

    End Sub
End Class
