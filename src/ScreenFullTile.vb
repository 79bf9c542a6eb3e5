''' <summary>
''' Generates a block of 6502 assembly that loads a whole NES screen and pastes it into
''' Form1.TextBox1. Button1's click handler drives everything. It checks that the text box the
''' chosen mode needs is filled and saves CheckBox1's state in VBlankWarikomiFlag. It then builds
''' either the 8x8 name-table copy or the 16x16 block fill, inserts the text, places the caret
''' there, and hides this form and NesProc. The Load handler selects the 8x8 mode by default.
''' </summary>
Public Class ScreenFullTile
    ''' <summary>
    ''' Set to 1 or 0 from CheckBox1 on every click, before the text is built. Only the 16x16 branch
    ''' reads it, where it becomes the leading bit of the value written to $2000.
    ''' </summary>
    Dim VBlankWarikomiFlag As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In 8x8 mode TextBox1 supplies the source label placed after #LOW and #HIGH. In 16x16
        ' mode TextBox2 supplies the immediate tile value, so each mode rejects only its own empty
        ' box.
        If TextBox1.Text = "" And Radio8x8.Checked = True Then
            MsgBox("TextBox1に何も書かれていません")
            Exit Sub
        End If

        If TextBox2.Text = "" And Radio16x16.Checked = True Then
            MsgBox("TextBox2に何も書かれていません")
            Exit Sub
        End If

        ' The insertion point is the end of the current selection, so selected text is kept and
        ' the block follows it. For example, SelectionStart 10 and SelectionLength 5 insert at 15.
        Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        ' This must run before the string is built, because the 16x16 text reads the flag while it
        ' is concatenated.
        If CheckBox1.Checked = True Then VBlankWarikomiFlag = 1 Else VBlankWarikomiFlag = 0

        Dim s As String

        If Radio8x8.Checked = True Then


            ' The routine turns rendering off and stores the label's address as a pointer in zero
            ' page $02/$03. It reads $2002 to reset the address latch, then writes $20 and $00 to
            ' $2006 to target $2000. X starts at 3 and bpl loops while X stays non-negative, so
            ' four 256-byte pages go to $2007: 1024 bytes, which is 960 tile bytes plus 64
            ' attribute bytes. Rendering is then turned back on and both scroll values are zeroed
            ' through $2005.
            s = ("	;---8x8(960byte)write--" & vbCr & vbLf & _
                          "	;----------------------" & vbCr & vbLf & _
                          ".LoadScreen" & vbCr & vbLf & _
                          ";スクリーン丸ごと読み込み" & vbCr & vbLf & _
                          "	lda    #%00000110 ;画面OFF" & vbCr & vbLf & _
                          "	sta    $2001" & vbCr & vbLf & _
                          "	lda   #LOW " & TextBox1.Text & vbCr & vbLf & _
                          "	sta   <$02 ;読み込みアドレスlo" & vbCr & vbLf & _
                          "	lda   #HIGH " & TextBox1.Text & vbCr & vbLf & _
                          "	sta   <$03 ;読み込みアドレスhi" & vbCr & vbLf & _
                          "	" & vbCr & vbLf & _
                          "	;交互に読み込み" & vbCr & vbLf & _
                          "	;lda <$01 ;読み込む画面のカウンタ" & vbCr & vbLf & _
                          "	;lsr a" & vbCr & vbLf & _
                          "	;bcc .LoadScreen0" & vbCr & vbLf & _
                          "	;lda #LOW (SCREEN1)" & vbCr & vbLf & _
                          "	;sta <$02 ;読み込みアドレスlo" & vbCr & vbLf & _
                          "	;lda #HIGH(SCREEN1)" & vbCr & vbLf & _
                          "	;sta <$03 ;読み込みアドレスhi" & vbCr & vbLf & _
                          ".LoadScreen0" & vbCr & vbLf & _
                          "	;inc  <$01 ;読み込む画面のカウンタ" & vbCr & vbLf & _
                          "	" & vbCr & vbLf & _
                          "	;書き込みを実行" & vbCr & vbLf & _
                          "	lda   $2002 ;ADDRリセット" & vbCr & vbLf & _
                          "	lda   #$20" & vbCr & vbLf & _
                          "	sta   $2006 ;ADDR" & vbCr & vbLf & _
                          "	lda   #$00" & vbCr & vbLf & _
                          "	sta   $2006 ;ADDR" & vbCr & vbLf & _
                          "	" & vbCr & vbLf & _
                          "	;3C0+40(アトリビュート)を転送" & vbCr & vbLf & _
                          "	ldx   #$03" & vbCr & vbLf & _
                          "	ldy   #$00" & vbCr & vbLf & _
                          ".LoadScreen_loop" & vbCr & vbLf & _
                          "	lda   [$02],y ;読み込みアドレス" & vbCr & vbLf & _
                          "	sta   $2007 ;PPU IO" & vbCr & vbLf & _
                          "	iny" & vbCr & vbLf & _
                          "	bne   .LoadScreen_loop" & vbCr & vbLf & _
                          "	inc   <$03 ;読み込みアドレスhi" & vbCr & vbLf & _
                          "	dex" & vbCr & vbLf & _
                          "	bpl   .LoadScreen_loop" & vbCr & vbLf & _
                          "	" & vbCr & vbLf & _
                          "	lda   #%00001110 ;画面ON" & vbCr & vbLf & _
                          "	sta   $2001" & vbCr & vbLf & _
                          "	" & vbCr & vbLf & _
                          "	" & vbCr & vbLf & _
                          "	;スクロール位置" & vbCr & vbLf & _
                          "	ldx   #$00" & vbCr & vbLf & _
                          "	lda   $2002 ;次はX" & vbCr & vbLf & _
                          "	stx   $2005" & vbCr & vbLf & _
                          "	stx   $2005" & vbCr & vbLf & _
                          "	;--------------------------")

        Else
            ' Str puts a leading space before a non-negative number, and Replace strips it. A flag
            ' of 1 gives "11001000" and 0 gives "01001000". The routine calls CLS and
            ' Write16x16subFix, so the edited source must define both. X runs 0 to 15 and Y runs 0
            ' to 14, filling 16 × 15 = 240 blocks; X starts again from 0 on each row.
            s = ("	;------16x16Write------" & vbCr & vbLf & _
TextBox1.Text & vbCr & vbLf & _
vbCr & vbLf & _
	"	" & vbCr & vbLf & _
	"	;----------------------" & vbCr & vbLf & _
	"	lda #%" & Replace(Str(VBlankWarikomiFlag) & "1001000", Space(1), String.Empty) & vbCr & vbLf & _
	"	sta $2000" & vbCr & vbLf & _
	"	lda #%00000000" & vbCr & vbLf & _
	"	sta $2001" & vbCr & vbLf & _
	"	jsr CLS" & vbCr & vbLf & _
	".loopV" & vbCr & vbLf & _
	"	lda    #1" & vbCr & vbLf & _
	"	sta    $20" & vbCr & vbLf & _
	"	ldx    #0" & vbCr & vbLf & _
	"	stx    $21" & vbCr & vbLf & _
	"	ldy    #0" & vbCr & vbLf & _
	"	sty    $22" & vbCr & vbLf & _
	"	;pha" & vbCr & vbLf & _
	"	;txa" & vbCr & vbLf & _
	"	;pha" & vbCr & vbLf & _
	"	;tya" & vbCr & vbLf & _
	"	;pha" & vbCr & vbLf & _
	".loopV2" & vbCr & vbLf & _
	"	lda    #%00000110" & vbCr & vbLf & _
	"	sta    $2001" & vbCr & vbLf & _
	"	lda    #" & TextBox2.Text & vbCr & vbLf & _
	"	sta    <$20" & vbCr & vbLf & _
	"	ldx    <$21" & vbCr & vbLf & _
	"	ldy    <$22" & vbCr & vbLf & _
	"	jsr    Write16x16subFix" & vbCr & vbLf & _
	"	ldx    <$21" & vbCr & vbLf & _
	"	inx" & vbCr & vbLf & _
	"	stx    <$21" & vbCr & vbLf & _
	"	cpx    #16" & vbCr & vbLf & _
	"	bne    .loopV2" & vbCr & vbLf & _
	"	ldy    <$22" & vbCr & vbLf & _
	"	iny" & vbCr & vbLf & _
	"	sty    <$22" & vbCr & vbLf & _
	"	ldx    #0" & vbCr & vbLf & _
	"	stx    <$21" & vbCr & vbLf & _
	"	cpy    #15" & vbCr & vbLf & _
	"	bne    .loopV2" & vbCr & vbLf & _
	"	;pla" & vbCr & vbLf & _
	"	;tay" & vbCr & vbLf & _
	"	;pla" & vbCr & vbLf & _
	"	;tax" & vbCr & vbLf & _
	"	;pla" & vbCr & vbLf & _
	"	lda #%" & Replace(Str(VBlankWarikomiFlag) & "1001000", Space(1), String.Empty) & vbCr & vbLf & _
	"	sta $2000" & vbCr & vbLf & _
	"	lda #%00011000" & vbCr & vbLf & _
	"	sta $2001" & vbCr & vbLf & _
	"	;-------------------------------")
        End If
        ' insertPos comes from the current selection, so it never passes the end of the text.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, s)
        ' A zero-length selection at insertPos puts the caret at the start of the inserted block.
        ' Focus and ScrollToCaret then bring that spot into view.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()

        ' Hiding rather than closing keeps this form's radio and text box values for the next time
        ' it is shown.
        Me.Hide()

        NesProc.Hide()
    End Sub

    Private Sub ScreenFullTile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' One mode is always checked on first show, so a click always takes one of the two
        ' branches.
        Radio8x8.Checked = True
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
