''' <summary>
''' Builds a 6502 assembly subroutine that cycles one palette entry through one to four colour
''' values and inserts it, with its data table, into Form1.TextBox1. Colours are picked by clicking
''' a palette picture that Timer1 keeps redrawing at double size. Each click is converted to a
''' colour number and written into whichever ComboChg box last had focus, tracked by TouchFlag.
''' ComboChangeCount decides how many ComboChg boxes are enabled and how many values the generated
''' table and wrap-around compare use. Button1 checks the inputs, assembles the text, inserts it at
''' the caret and hides this form and NesProc.
''' </summary>
Public Class PalletChange
    'パレット
    Dim PalStr As String
    Dim PalNum As Integer
    Dim xw, yh, xw2, yh2 As Integer
    ''' <summary>
    ''' Index 0 to 3 of the ComboChg box that will receive the next clicked colour; it starts at 0,
    ''' so clicks fill ComboChg0 until another box gets focus.
    ''' </summary>
    Dim TouchFlag As Integer
    Sub New()

        InitializeComponent()

        ' Gives the picture box a blank canvas of its own size until the timer draws the palette.
        Dim bmp As New Bitmap(PictureBox1.Size.Width, PictureBox1.Size.Height)
        PictureBox1.Image = bmp

    End Sub

    Private Sub PalletChange_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboAdr1.Items.Add("#$" & String.Format("{00:X2}", &H3F))
        Dim i As Integer
        For i = 0 To 7
            ' Offers the eight low addresses #$00 to #$1C in steps of 4, one for each four-entry
            ' palette group.
            ComboAdr2.Items.Add("#$" & String.Format("{00:X2}", i * 4))
        Next
        '待ちフレーム
        For i = 0 To 255
            ComboFrameWait.Items.Add(Str(i))
        Next
        '変更回数を選択
        For i = 1 To 4
            ComboChangeCount.Items.Add(Str(i))
        Next
        ' Setting the index fires ComboChangeCount_SelectedIndexChanged, which also fills
        ' ComboChangeNumber.
        ComboChangeCount.SelectedIndex = 0
        Label.Text = " "

        If ComboChangeCount.SelectedIndex = 0 Then
            ComboChg0.Enabled = True
            ComboChg1.Enabled = False
            ComboChg2.Enabled = False
            ComboChg3.Enabled = False
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' ComboBox1 is normally filled by a click on the palette picture, so a colour must be
        ' clicked before generating.
        If ComboAdr1.Text = "" Or ComboAdr2.Text = "" Or ComboBox1.Text = "" Or ComboFrameWait.Text = "" Then
            MsgBox("どこかが記載不十分です")
            Exit Sub
        End If

        If TextSubName.Text = "" Or TextPalTBL.Text = "" Then
            MsgBox("サブルーチン名かパレットテーブル名のTextBoxが入力されていません")
            Exit Sub
        End If

        ' Insertion goes after the end of any selection, so selected text is kept, not replaced.
        Dim OutputSelectPoint As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        Dim ClsTxt1 As String = ""
        If CheckCLS.Checked = True Then
            ' When CheckCLS is ticked, the generated routine writes one $2001 value before the
            ' palette change and a different one after it.
            ClsTxt1 = ControlChars.Tab & "lda #%00000110" & vbCrLf & ControlChars.Tab & "sta $2001" & vbCrLf
        End If
        Dim ClsTxt2 As String = ""
        If CheckCLS.Checked = True Then
            ClsTxt2 = ControlChars.Tab & "lda #%00011110" & vbCrLf & ControlChars.Tab & "sta $2001" & vbCrLf
        End If

        Dim ScrTxt As String = ""
        If CheckScroll.Checked = True Then
            ' Reads $2002, then writes zero to $2005 twice, once for each scroll axis.
            ScrTxt = ControlChars.Tab & "ldy #$00" & vbCrLf & ControlChars.Tab & "lda $2002 " & ";次はX" & vbCrLf & ControlChars.Tab & "sty $2005" & vbCrLf & ControlChars.Tab & "sty $2005" & vbCrLf
        End If

        ' Str pads numbers with a leading space, so Replace turns "# 5" into "#5". In the
        ' generated code, WaitPal counts calls until it reaches the wait value; then PalIndex
        ' steps forward and wraps to 0 when it equals the change count. With count 2 and PalIndex
        ' 0, it becomes 1 and entry 1 is written; on the next change it reaches 2, is reset, and
        ' entry 0 is written.
        Dim TextRoutine As String = TextSubName.Text + vbCrLf + ClsTxt1 _
            + ControlChars.Tab + ";-----------パレットの色を変える-----------" + vbCrLf _
            + ControlChars.Tab + "lda #$3F" + ControlChars.Tab + ";sokuchi" + vbCrLf _
            + ControlChars.Tab + "sta $2006" + vbCrLf _
            + ControlChars.Tab + "inc <WaitPal" + vbCrLf _
            + ControlChars.Tab + "lda <WaitPal" + vbCrLf _
            + ControlChars.Tab + "cmp " + Replace("#" + ComboFrameWait.Text, Space(1), String.Empty) + vbCrLf _
            + ControlChars.Tab + "bcc .skip" + vbCrLf _
            + ControlChars.Tab + "lda #0" + vbCrLf _
            + ControlChars.Tab + "sta <WaitPal" + vbCrLf _
            + ControlChars.Tab + "inc <PalIndex" + vbCrLf _
            + ControlChars.Tab + "lda " + ComboAdr2.Text + ";sokuchi" + vbCrLf _
            + ControlChars.Tab + "sta $2006" + vbCrLf _
            + ControlChars.Tab + "" + vbCrLf _
            + ControlChars.Tab + "ldx <PalIndex" + vbCrLf _
            + ControlChars.Tab + "cpx " + Replace("#" + ComboChangeCount.Text, Space(1), String.Empty) + vbCrLf _
            + ControlChars.Tab + "bne .skip2" + vbCrLf _
            + ControlChars.Tab + "ldx #0" + vbCrLf _
            + ControlChars.Tab + "stx <PalIndex" + vbCrLf _
            + ".skip2" + vbCrLf _
            + ControlChars.Tab + "lda " + Replace(TextPalTBL.Text + ",x", Space(1), String.Empty) + vbCrLf _
            + ControlChars.Tab + "sta $2007" + ControlChars.Tab + ";VRAMに書き込み" + vbCrLf _
            + ".skip" + vbCrLf _
            + ControlChars.Tab + ";スクロール位置" + vbCrLf _
            + ScrTxt _
            + ControlChars.Tab & "  " & vbCrLf _
            + ClsTxt2 _
            + ControlChars.Tab + ";-----------パレットの色を変えた-----------" + vbCrLf _
            + ControlChars.Tab + "rts" + vbCrLf + vbCrLf + vbCrLf

        'データ作成
        Dim TextData As String = ""

        ' SelectedIndex n emits n+1 table bytes, matching the count compared in the routine. Any
        ' other index leaves TextData empty, so only the routine is inserted.
        Select Case ComboChangeCount.SelectedIndex
            Case 0
                TextData = TextPalTBL.Text + " .db " + ComboChg0.Text + vbCrLf + vbCrLf

            Case 1
                TextData = TextPalTBL.Text + " .db " + ComboChg0.Text + "," + ComboChg1.Text + vbCrLf + vbCrLf

            Case 2
                TextData = TextPalTBL.Text + " .db " + ComboChg0.Text + "," + ComboChg1.Text + "," + ComboChg2.Text + vbCrLf + vbCrLf

            Case 3
                TextData = TextPalTBL.Text + " .db " + ComboChg0.Text + "," + ComboChg1.Text + "," + ComboChg2.Text + "," + ComboChg3.Text + vbCrLf + vbCrLf

        End Select

        Dim resT As String
        resT = TextRoutine + TextData
        'その位置にコピペ
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(OutputSelectPoint, resT)
        'カーソルの移動と入力域までのスクロール
        Form1.TextBox1.Select(OutputSelectPoint, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Draws on a new bitmap each tick. The palette file is reloaded from the dat folder under
        ' the working directory and drawn at twice its size.
        Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics
        g = Graphics.FromImage(bmp)

        Dim palpct As Image = Image.FromFile(IO.Path.Combine(".", "dat", "pal.png"))
        g.DrawImage(palpct, 0, 0, palpct.Width * 2, palpct.Height * 2)
        palpct.Dispose()
        g.Dispose()
        ' Disposes the previous image before replacing it so a bitmap is not left undisposed on
        ' every tick.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bmp
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick

        ' The picture is read as a grid of 32-pixel cells, 16 per row. A click at X=70, Y=40 gives
        ' column 2 and row 1, so 2 + 1*16 = 18, which is hex 12.
        PalStr = Hex(e.X \ 32 + (e.Y \ 32) * 16)
        Label.Text = "X=" + Str(e.X \ 32) + ":Y=" + Str(e.Y \ 32) + ":NUM=#$" + Hex(e.X \ 32 + (e.Y \ 32) * 16)
        ComboBox1.Text = "#$" + PalStr

        ' Only the ComboChg box chosen by TouchFlag gets the "$" form; ComboBox1 always gets the
        ' "#$" form.
        Select Case TouchFlag
            Case 0
                ComboChg0.Text = "$" + PalStr
            Case 1
                ComboChg1.Text = "$" + PalStr
            Case 2
                ComboChg2.Text = "$" + PalStr
            Case 3
                ComboChg3.Text = "$" + PalStr

        End Select

    End Sub

    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs) Handles ComboBox1.GotFocus

    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub CheckScroll_CheckedChanged(sender As Object, e As EventArgs) Handles CheckScroll.CheckedChanged


    End Sub

    ''' <summary>
    ''' Enables the first SelectedIndex+1 ComboChg boxes and lists 1 to SelectedIndex+1 in
    ''' ComboChangeNumber; an index outside 0 to 3 leaves both unchanged.
    ''' </summary>
    Private Sub ComboChangeCount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboChangeCount.SelectedIndexChanged

        If ComboChangeCount.SelectedIndex = 0 Then
            ComboChg0.Enabled = True
            ComboChg1.Enabled = False
            ComboChg2.Enabled = False
            ComboChg3.Enabled = False
            ComboChangeNumber.Items.Clear()
            ComboChangeNumber.Items.Add("1")
        End If

        If ComboChangeCount.SelectedIndex = 1 Then
            ComboChg0.Enabled = True
            ComboChg1.Enabled = True
            ComboChg2.Enabled = False
            ComboChg3.Enabled = False
            ComboChangeNumber.Items.Clear()
            ComboChangeNumber.Items.Add("1")
            ComboChangeNumber.Items.Add("2")
        End If

        If ComboChangeCount.SelectedIndex = 2 Then
            ComboChg0.Enabled = True
            ComboChg1.Enabled = True
            ComboChg2.Enabled = True
            ComboChg3.Enabled = False
            ComboChangeNumber.Items.Clear()
            ComboChangeNumber.Items.Add("1")
            ComboChangeNumber.Items.Add("2")
            ComboChangeNumber.Items.Add("3")
        End If

        If ComboChangeCount.SelectedIndex = 3 Then
            ComboChg0.Enabled = True
            ComboChg1.Enabled = True
            ComboChg2.Enabled = True
            ComboChg3.Enabled = True
            ComboChangeNumber.Items.Clear()
            ComboChangeNumber.Items.Add("1")
            ComboChangeNumber.Items.Add("2")
            ComboChangeNumber.Items.Add("3")
            ComboChangeNumber.Items.Add("4")
        End If

    End Sub

    ''' <summary>
    ''' Focusing a ComboChg box makes it the target of the next palette click.
    ''' </summary>
    Private Sub ComboChg0_GotFocus(sender As Object, e As EventArgs) Handles ComboChg0.GotFocus
        TouchFlag = 0
    End Sub

    Private Sub ComboChg1_GotFocus(sender As Object, e As EventArgs) Handles ComboChg1.GotFocus
        TouchFlag = 1
    End Sub

    Private Sub ComboChg2_GotFocus(sender As Object, e As EventArgs) Handles ComboChg2.GotFocus
        TouchFlag = 2
    End Sub

    Private Sub ComboChg3_GotFocus(sender As Object, e As EventArgs) Handles ComboChg3.GotFocus
        TouchFlag = 3
    End Sub
End Class
