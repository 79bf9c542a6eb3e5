''' <summary>
''' Generates 6502 assembly text for a small group of moving objects from the choices on this
''' dialog, and inserts it into the main editor text box. The Load handler fills the combo boxes.
''' The radio and check box handlers enable or disable combos, and ButtonOK_Click later reads that
''' Enabled state as a mode switch. ButtonOK_Click joins three parts in a fixed order: a spawn
''' trigger (a frame counter or a pad button), a spawn routine plus a move-and-remove routine over
''' per-slot flag, X and Y bytes indexed by the X register, and a drawing routine that copies each
''' slot's position into sprite entries. Every RAM, label and sprite name in the output comes
''' straight from text box contents. After insertion, both this dialog and NesProc are hidden.
''' </summary>
Public Class LinerSearch
    Dim PalStr As Integer
    ''' <summary>
    ''' Holds 0, 1, 2 or 3, set by the ComboPalAnime0 to ComboPalAnime3 GotFocus handlers to record
    ''' which of those four boxes last had focus.
    ''' </summary>
    Dim PalNumFlag As Integer


    ''' <summary>
    ''' Fills every combo in code rather than in the designer. ButtonOK_Click compares several of
    ''' these item texts literally, so renaming an entry here means renaming the matching comparison
    ''' there too.
    ''' </summary>
    Private Sub LinerSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' ButtonOK_Click chooses its drawing branch by an exact match on "8x8"; any other text,
        ' including "16x16", takes the 16x16 branch.
        ComboOBJSize.Items.Add("8x8")
        ComboOBJSize.Items.Add("16x16")

        ' Each entry maps to one JOY_ symbol in the Select Case of ButtonOK_Click. A new entry
        ' with no matching Case there produces an empty and line in the output.
        ComboKey.Items.Add("A")
        ComboKey.Items.Add("B")
        ComboKey.Items.Add("sel")
        ComboKey.Items.Add("stt")
        ComboKey.Items.Add("up")
        ComboKey.Items.Add("down")
        ComboKey.Items.Add("right")
        ComboKey.Items.Add("left")

        ' Each option becomes a compare and branch against a fixed constant inside the move loop.
        ' The exact texts are tested in ButtonOK_Click, so the wording here is part of the
        ' contract.
        ComboDelX.Items.Add("X<10")
        ComboDelX.Items.Add("X>240")
        ComboDelX.Items.Add("Y<10")
        ComboDelX.Items.Add("Y>210")

        ComboTileSize.Enabled = True
        ' Selecting index 0 makes "8x8" the default size, and it raises SelectedIndexChanged,
        ' which sets ComboTileSize.Enabled to True again.
        ComboOBJSize.SelectedIndex = 0


        Dim i As Integer

        ' ShowOBJNum gets 64 entries, 0 to 63. Str puts a leading space before non-negative
        ' numbers, so the item texts read " 0", " 1" and so on.
        For i = 0 To 63
            ShowOBJNum.Items.Add(Str(i))
        Next


        ' Because of the Str leading space, picking 30 gives the text " 30", which reaches the
        ' output as "cmp # 30" or "lda # 30". Val(" 30") still yields 30 where the code converts a
        ' value.
        For i = 0 To 255
            ComboTileSize.Items.Add(Str(i))
            ComboMoveFrame.Items.Add(Str(i))
        Next

        ' This offers counts 1 to 4, which the drawing code below covers. The search and move
        ' loops run over that many slots.
        For i = 0 To 3
            ComboCount.Items.Add(Str(i + 1))
        Next

        ' This range fits one signed byte. Str(-3) gives "-3" with no space, while Str(3) gives "
        ' 3". The emitted adc #-3 adds the byte 253, so X = 100 becomes 353, kept as 97 in 8 bits:
        ' a move of 3 to the left.
        For i = -128 To 127
            ComboAddX.Items.Add(Str(i))
            ComboAddY.Items.Add(Str(i))
        Next

        ' Stays disabled until CheckBox1 is checked, which also disables the fixed spawn position
        ' combos.
        ShowOBJNum.Enabled = False

    End Sub

    ''' <summary>
    ''' Builds the whole insertion from the current control texts as they stand, then places it in
    ''' Form1.TextBox1 after the current selection. Nothing is written to the editor until every
    ''' part is complete.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' FlagMoveRAM holds the spawn trigger with its label, Validate the joined spawn and move
        ' routines, ShowOBJDraw the drawing routine, and NowDelConstSrc the removal test. Each
        ' starts empty, so an option that matches no branch simply leaves its part out.
        Dim FlagMoveRAM As String = ""
        Dim Validate As String = ""
        Dim ShowOBJDraw As String = ""
        Dim ValidateKey As String = ""
        Dim NowDelConstSrc As String = ""

        '消滅条件の判断

        If ComboDelX.Text = "X<10" Then
            ' The removal test loads the slot's coordinate, compares it with a constant and
            ' branches to .reset, which is emitted later inside the move routine. After cmp #10,
            ' carry is clear only for values 0 to 9, so X = 9 is removed and X = 10 stays.
            NowDelConstSrc = vbTab & "lda " & TextRAMX.Text & ",x" & vbCrLf & vbTab & "cmp #10" & vbCrLf & vbTab & "bcc .reset" & vbCrLf

        ElseIf ComboDelX.Text = "X>240" Then
            ' bcs is taken when carry is set, which means the value is 240 or more. X = 240 after
            ' a move is therefore removed, and X = 239 stays.
            NowDelConstSrc = vbTab & "lda " & TextRAMX.Text & ",x" & vbCrLf & vbTab & "cmp #240" & vbCrLf & vbTab & "bcs .reset" & vbCrLf

        ElseIf ComboDelX.Text = "Y<10" Then
            ' Same test as X<10, but on the Y table named in TextRAMY: Y values 0 to 9 are
            ' removed.
            NowDelConstSrc = vbTab & "lda " & TextRAMY.Text & ",x" & vbCrLf & vbTab & "cmp #10" & vbCrLf & vbTab & "bcc .reset" & vbCrLf

        ElseIf ComboDelX.Text = "Y>210" Then
            ' Y of 210 or more is removed, and 209 stays. When ComboDelX matches none of the four
            ' texts, NowDelConstSrc stays empty and the move loop never clears a flag.
            NowDelConstSrc = vbTab & "lda " & TextRAMY.Text & ",x" & vbCrLf & vbTab & "cmp #210" & vbCrLf & vbTab & "bcs .reset" & vbCrLf

        End If




        ' ComboMoveFrame.Enabled, which the radio handlers toggle, chooses the trigger. The key
        ' branch is reached only when frame mode is off. Either branch also emits the
        ' TextLinerSearch label line, so the spawn routine's label exists only when one of the two
        ' runs.
        If ComboMoveFrame.Enabled = True Then

            ' Frame mode increments the counter on each call. It branches to .return while the
            ' counter is below the chosen value, since carry clear after cmp means unsigned
            ' less-than. With 30, spawning is skipped until the counter reaches 30, and the counter
            ' then starts again from 0.
            FlagMoveRAM = TextLinerSearch.Text & vbCrLf & vbTab & "INC " & TextWaitFrame.Text & vbCrLf & _
            vbTab & "lda <" & TextWaitFrame.Text & vbCrLf & _
            vbTab & "cmp #" & ComboMoveFrame.Text & vbCrLf & _
            vbTab & "bcc .return" & vbCrLf & _
            vbTab & "lda #0" & vbCrLf & _
            vbTab & "sta <" & TextWaitFrame.Text & vbCrLf

        ElseIf RadioKeyType.Enabled = True Then
            ' Each case picks the bit mask for one button. If ComboKey.Text matches no case,
            ' ValidateKey stays empty, the emitted line is only a tab, and beq then tests the
            ' loaded PadDownOneTime byte itself, so a spawn happens when any of its bits is set.
            Select Case ComboKey.Text
                Case "A"
                    ValidateKey = "and #JOY_A"
                Case "B"
                    ValidateKey = "and #JOY_B"
                Case "sel"
                    ValidateKey = "and #JOY_SELECT"
                Case "stt"
                    ValidateKey = "and #JOY_START"
                Case "up"
                    ValidateKey = "and #JOY_UP"
                Case "down"
                    ValidateKey = "and #JOY_DOWN"
                Case "left"
                    ValidateKey = "and #JOY_LEFT"
                Case "right"
                    ValidateKey = "and #JOY_RIGHT"
            End Select

            ' The emitted code expects the assembled program to define PadDownOneTime and the JOY_
            ' symbols. The and keeps only the chosen button bit, and a zero result branches to the
            ' spawn routine's .return, so no slot is filled that call.
            FlagMoveRAM = TextLinerSearch.Text & vbCrLf & _
            vbTab & "LDA <PadDownOneTime " & vbCrLf & _
            vbTab & ValidateKey & vbCrLf & _
            vbTab & "beq .return;押されてないならreturnへ " & vbCrLf

        End If


        ' Two routines are built in one string. The first, under the TextLinerSearch label, scans
        ' slots from 0 for the first zero flag. It sets that flag to 1 and loads the spawn X and Y
        ' from ComboShowX and ComboShowY. When every flag is already set, X reaches the count and
        ' nothing spawns that call. The second, under the TextFlagValidate label, adds ComboAddX
        ' and ComboAddY to each slot whose flag is non-zero and then runs the removal check. Its
        ' .reset clears the flag and stores -8 ($F8) in both X and Y; a Y of $F8 lies below the
        ' 240 visible lines. It then goes on with the next slot. Both loops run over the
        ' ComboCount slots that the drawing code shows. The rts
        ' lines are left as comments, so each routine falls through into the next label. The
        ' repeated .loop, .tobasu and .return names depend on dot labels being local to the
        ' nearest preceding global label, so the two label texts must differ.
        Validate = FlagMoveRAM & vbTab & " " & vbCrLf & vbTab & " " & vbCrLf & vbTab & " " & vbCrLf & _
        vbTab & ";x=0;while(x<" & Val(ComboCount.Text) & ") " & vbCrLf & _
        vbTab & ";{ " & vbCrLf & _
        vbTab & "ldx #0;if(tama_flag[x]==0){ " & vbCrLf & _
        vbTab & ";tama_flag[x]=1;tama_x[x]=x;tama_y[x]=y; " & vbCrLf & _
        vbTab & ";break; " & vbCrLf & _
        vbTab & ";} " & vbCrLf & _
        vbTab & ";x++; " & vbCrLf & _
        ".loop" & vbCrLf & _
        vbTab & "clc " & vbCrLf & _
        vbTab & "lda <" & TextRAMFLAG.Text & ",x " & vbCrLf & _
        vbTab & "cmp #0 " & vbCrLf & _
        vbTab & "bne .tobasu " & vbCrLf & _
        vbTab & ";Tama_Flag[x]が0なら " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        vbTab & "lda #1 " & vbCrLf & _
        vbTab & "sta " & TextRAMFLAG.Text & ",x " & vbCrLf & _
        vbTab & "lda #" & ComboShowX.Text & vbCrLf & _
        vbTab & "sta <" & TextRAMX.Text & ",x " & vbCrLf & _
        vbTab & "lda #" & ComboShowY.Text & vbCrLf & _
        vbTab & "sta <" & TextRAMY.Text & ",x " & vbCrLf & _
        vbTab & "jmp .return " & vbCrLf & _
        ".tobasu " & vbCrLf & _
        vbTab & "inx " & vbCrLf & _
        vbTab & "cpx #" & Val(ComboCount.Text) & " " & vbCrLf & _
        vbTab & "bcs .return " & vbCrLf & _
        vbTab & "jmp .loop " & vbCrLf & _
        ".return " & vbCrLf & _
        vbTab & ";rts " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        TextFlagValidate.Text & vbCrLf & _
        vbTab & ";x=0; " & vbCrLf & _
        vbTab & ";while(x<" & Val(ComboCount.Text) & ") " & vbCrLf & _
        vbTab & ";{ " & vbCrLf & _
        vbTab & ";if(Tama_Flag[x]==1) " & vbCrLf & _
        vbTab & ";{ " & vbCrLf & _
        vbTab & ";Tama_y[x]-=3; " & vbCrLf & _
        vbTab & ";if(Tama_y[x]<0) " & vbCrLf & _
        vbTab & ";Tama_Flag[x]=0; " & vbCrLf & _
        vbTab & "; " & vbCrLf & _
        vbTab & ";} " & vbCrLf & _
        vbTab & ";x++; " & vbCrLf & _
        vbTab & ";} " & vbCrLf & _
        vbTab & "ldx #0 " & vbCrLf & _
        ".loop " & vbCrLf & _
        vbTab & "lda " & TextRAMFLAG.Text & ",x " & vbCrLf & _
        vbTab & "cmp #0 " & vbCrLf & _
        vbTab & "beq .tobasu " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        vbTab & "lda " & TextRAMX.Text & ",x " & vbCrLf & _
        vbTab & "clc " & vbCrLf & _
        vbTab & "adc #" & ComboAddX.Text & vbCrLf & _
        vbTab & "sta " & TextRAMX.Text & ",x" & vbCrLf & _
        vbTab & "lda " & TextRAMY.Text & ",x " & vbCrLf & _
        vbTab & "clc " & vbCrLf & _
        vbTab & "adc #" & ComboAddY.Text & vbCrLf & _
        vbTab & "sta " & TextRAMY.Text & ",x" & vbCrLf & _
        vbTab & NowDelConstSrc & _
        ".tobasu " & vbCrLf & _
        vbTab & "inx " & vbCrLf & _
        vbTab & "cpx #" & Val(ComboCount.Text) & " " & vbCrLf & _
        vbTab & "bcs .return " & vbCrLf & _
        vbTab & "jmp .loop " & vbCrLf & _
        ".reset " & vbCrLf & _
        vbTab & "lda #0 " & vbCrLf & _
        vbTab & "sta " & TextRAMFLAG.Text & ",x " & vbCrLf & _
        vbTab & "lda #-8 " & vbCrLf & _
        vbTab & "sta <" & TextRAMX.Text & ",x " & vbCrLf & _
        vbTab & "sta <" & TextRAMY.Text & ",x " & vbCrLf & _
        vbTab & "jmp .tobasu " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        vbTab & " " & vbCrLf & _
        ".break " & vbCrLf & _
        ".return " & vbCrLf & _
        vbTab & ";rts " & vbCrLf

        ' 8x8 mode uses one sprite per slot. All sprites share the ComboTileSize tile, and slot n
        ' copies its X and Y bytes into sprite n. Each sprite entry takes four bytes, so sprite n
        ' sits at "+4*n" past the Tama0_T, Tama0_X and Tama0_Y bases.
        If ComboOBJSize.Text = "8x8" Then


            ' Val drops the leading space that Str left in the combo text, so " 3" selects Case 3.
            ' Empty or non-numeric text gives 0 and falls to Case Else.
            Select Case Val(ComboCount.Text)
                ' The X and Y stores use the bare Tama0_X and Tama0_Y names, which address the
                ' same place as "+4*0" for sprite 0.
                Case 1

                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                       vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                       vbTab & "sta " & Tama0_T.Text & _
                       "+4*0" & vbCrLf & _
                       vbTab & "ldx #0 " & " " & vbCrLf & _
                       vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                       vbTab & "sta " & Tama0_X.Text & vbCrLf & _
                       vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                       vbTab & "sta " & Tama0_Y.Text & vbCrLf
                ' Adds sprite 1 at "+4*1", filled from slot 1 by reloading X with 1 before
                ' indexing the RAM tables. The single lda of the tile value serves both tile
                ' stores, since sta leaves A unchanged.
                Case 2
                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                       vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                       vbTab & "sta " & Tama0_T.Text & _
                       "+4*0" & vbCrLf & _
                       vbTab & "sta " & Tama0_T.Text & _
                       "+4*1" & vbCrLf & _
                       vbTab & "ldx #0 " & " " & vbCrLf & _
                       vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                       vbTab & "sta " & Tama0_X.Text & vbCrLf & _
                       vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                       vbTab & "sta " & Tama0_Y.Text & vbCrLf & _
                       vbTab & "ldx #1 " & " " & vbCrLf & _
                       vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                       vbTab & "sta " & Tama0_X.Text & _
                       "+4*1" & vbCrLf & _
                       vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                       vbTab & "sta " & Tama0_Y.Text & _
                       "+4*1" & vbCrLf
                ' Three sprites: offsets 0, 4 and 8 past each base, filled from slots 0, 1 and 2.
                ' The closing line holds only whitespace.
                Case 3
                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                        vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                        vbTab & "sta " & Tama0_T.Text & _
                        "+4*0" & vbCrLf & _
                        vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                        vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                        vbTab & "ldx #0 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & vbCrLf & _
                        vbTab & "ldx #1 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & _
                        "+4*1" & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & _
                        "+4*1" & vbCrLf & _
                        vbTab & "ldx #2 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & _
                        "+4*2" & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & _
                        "+4*2" & vbCrLf & _
                        vbTab & " " & " " & vbCrLf
                ' Four sprites: offsets 0, 4, 8 and 12, filled from slots 0 to 3. This matches the
                ' largest count ComboCount offers.
                Case 4
                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                        vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                        vbTab & "sta " & Tama0_T.Text & _
                        "+4*0" & vbCrLf & _
                         vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                         vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                         vbTab & "sta " & Tama0_T.Text & "+4*3" & vbCrLf & _
                        vbTab & "ldx #0 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & vbCrLf & _
                        vbTab & "ldx #1 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & _
                        "+4*1" & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & _
                        "+4*1" & vbCrLf & _
                        vbTab & "ldx #2 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & _
                        "+4*2" & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & _
                        "+4*2" & vbCrLf & _
                        vbTab & "ldx #3 " & " " & vbCrLf & _
                        vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_X.Text & _
                        "+4*3" & vbCrLf & _
                        vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                        vbTab & "sta " & Tama0_Y.Text & _
                        "+4*3" & vbCrLf & _
                        vbTab & " " & " " & vbCrLf
                ' A typed count that is not 1 to 4 ends here and emits this literal text in place
                ' of a drawing routine.
                Case Else
                    ShowOBJDraw = "BAKABEFORE"
            End Select


        Else
            ' 16x16 mode draws each slot with four 8x8 sprites, so slot n uses sprites 4n to 4n+3.
            ' Four slots therefore use sprites 0 to 15.
            Select Case Val(ComboCount.Text)
                Case 1
                    ' Tiles are chained as T, T+1, T+$0F+1 and T+$10+1, giving T, T+1, T+16 and
                    ' T+17. With tile 4 that is 4, 5, 20 and 21. Sprite 0 gets (X, Y), sprite 1
                    ' (X+8, Y), sprite 2 (X, Y+8) and sprite 3 (X+8, Y+8). Each clc keeps a carry
                    ' from the previous step out of the next add, and X = 250 plus 8 wraps to 2 in
                    ' 8 bits.
                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                                   vbTab & "sta " & Tama0_T.Text & "+4*0" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*3" & vbCrLf & _
                                   vbTab & "ldx #0 " & " " & vbCrLf & _
                                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_X.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*2" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*1" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*3" & vbCrLf & _
                                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_Y.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*1" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*2" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*3" & vbCrLf

                ' Repeats the tile chain for sprites 4 to 7, and places them from slot 1 after
                ' reloading X with 1. The ldx #0 lines between the tile stores do not change those
                ' stores, because the stores use no index.
                Case 2

                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                                   vbTab & "sta " & Tama0_T.Text & "+4*0" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*3" & vbCrLf & _
                                   vbTab & "ldx #0 " & " " & vbCrLf & _
                                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                                   vbTab & "sta " & Tama0_T.Text & "+4*4" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*5" & vbCrLf & _
                                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*6" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*7" & vbCrLf & _
                                   vbTab & "ldx #0 " & " " & vbCrLf & _
                                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_X.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*2" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*1" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*3" & vbCrLf & _
                                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_Y.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*1" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*2" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*3" & vbCrLf & _
                                   vbTab & "ldx #1 " & " " & vbCrLf & _
                                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_X.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*6" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*5" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*7" & vbCrLf & _
                                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_Y.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*5" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*6" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*7" & vbCrLf

                ' Adds a third tile chain for sprites 8 to 11 and places them from slot 2, using
                ' "+4*8" to "+4*11".
                Case 3

                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                                   vbTab & "sta " & Tama0_T.Text & "+4*0" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*3" & vbCrLf & _
                                   vbTab & "ldx #0 " & " " & vbCrLf & _
                                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                                   vbTab & "sta " & Tama0_T.Text & "+4*4" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*5" & vbCrLf & _
                                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*6" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*7" & vbCrLf & _
                                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                                   vbTab & "sta " & Tama0_T.Text & "+4*8" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*9" & vbCrLf & _
                                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*10" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*11" & vbCrLf & _
                                   vbTab & "ldx #0 " & " " & vbCrLf & _
                                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_X.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*2" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*1" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*3" & vbCrLf & _
                                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_Y.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*1" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*2" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*3" & vbCrLf & _
                                   vbTab & "ldx #1 " & " " & vbCrLf & _
                                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_X.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*6" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*5" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*7" & vbCrLf & _
                                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_Y.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*5" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*6" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*7" & vbCrLf & _
                                   vbTab & "ldx #2" & vbCrLf & _
                                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_X.Text & "+4*8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*10" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*9" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*11" & vbCrLf & _
                                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                                   vbTab & "sta " & Tama0_Y.Text & "+4*8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*9" & vbCrLf & _
                                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*10" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*11" & vbCrLf

                Case 3


                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*0" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*3" & vbCrLf & _
                   vbTab & "ldx #0 " & " " & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*4" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*5" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*6" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*7" & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*8" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*9" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*10" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*11" & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*8" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*9" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*10" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*11" & vbCrLf & _
                   vbTab & "ldx #0 " & " " & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*2" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*1" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*3" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*1" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*2" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*3" & vbCrLf & _
                   vbTab & "ldx #1 " & " " & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*6" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*5" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*7" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*5" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*6" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*7" & vbCrLf & _
                   vbTab & "ldx #2" & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*10" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*9" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*11" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*9" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*10" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*11" & vbCrLf


                ' Slot 3 fills sprites 12 to 15. Its last entry is at "+4*15", which is 60 bytes
                ' past each base, so the full group spans 64 bytes of sprite entries.
                Case 4
                    ShowOBJDraw = TextSyncRAMAndOBJ.Text & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*0" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*1" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*2" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*3" & vbCrLf & _
                   vbTab & "ldx #0 " & " " & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*4" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*5" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*6" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*7" & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*8" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*9" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*10" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*11" & vbCrLf & _
                   vbTab & "lda #" & ComboTileSize.Text & vbCrLf & _
                   vbTab & "sta " & Tama0_T.Text & "+4*12" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*13" & vbCrLf & _
                   vbTab & "clc " & vbCrLf & vbTab & "adc #$0F" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*14" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #1" & vbCrLf & vbTab & "sta " & Tama0_T.Text & "+4*15" & vbCrLf & _
                   vbTab & "ldx #0 " & " " & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*2" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*1" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*3" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*0" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*1" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*2" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*3" & vbCrLf & _
                   vbTab & "ldx #1 " & " " & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*6" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*5" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*7" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*4" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*5" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*6" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*7" & vbCrLf & _
                   vbTab & "ldx #2" & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*10" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*9" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*11" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*9" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*10" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*11" & vbCrLf & _
                   vbTab & "ldx #3" & vbCrLf & _
                   vbTab & "lda " & TextRAMX.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_X.Text & "+4*12" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*14" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*13" & vbCrLf & vbTab & "sta " & Tama0_X.Text & "+4*15" & vbCrLf & _
                   vbTab & "lda " & TextRAMY.Text & ",x " & " " & vbCrLf & _
                   vbTab & "sta " & Tama0_Y.Text & "+4*12" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*13" & vbCrLf & _
                   vbTab & "clc" & vbCrLf & vbTab & "adc #8" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*14" & vbCrLf & vbTab & "sta " & Tama0_Y.Text & "+4*15" & vbCrLf

                Case Else
                    ' When the count is outside 1 to 4 in 16x16 mode, this literal text is emitted
                    ' in place of a drawing routine.
                    ShowOBJDraw = "BAKAAFO"
            End Select


        End If


        ' The insertion point is the end of the selection, so any selected text stays in place and
        ' the new code goes right after it. With no selection, it is the caret position.
        Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength

        ' Validate comes before ShowOBJDraw, so the spawn and move routines precede the drawing
        ' label. Assigning Text rebuilds the whole contents and resets the selection, which is why
        ' the caret is set again afterwards.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, Validate & ShowOBJDraw)


        ' Puts a zero-length caret at the start of the inserted block. Focus and ScrollToCaret
        ' then bring that spot into view in the editor.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()


        ' Hide keeps this form instance and its control values, so opening the dialog again shows
        ' the previous choices.
        Me.Hide()


        ' NesProc is hidden together with this dialog.
        NesProc.Hide()


    End Sub


    Private Sub ComboOBJSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboOBJSize.SelectedIndexChanged

        ' ComboTileSize is set enabled on each size change. Nothing in this class disables it, so
        ' the tile combo stays usable in both sizes.
        ComboTileSize.Enabled = True

    End Sub

    ''' <summary>
    ''' Same body as ComboOBJSize_SelectedIndexChanged.
    ''' </summary>
    Private Sub ComboOBJ_YSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ComboTileSize.Enabled = True
    End Sub


    Private Sub LinerSearch_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub

    Private Sub ComboPalAnime0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboPalAnime0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Marks ComboPalAnime0 as the last palette box to receive focus. The next three handlers
        ' set 1, 2 and 3 the same way.
        PalNumFlag = 0
    End Sub


    Private Sub ComboPalAnime1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PalNumFlag = 1
    End Sub

    Private Sub ComboPalAnime2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PalNumFlag = 2
    End Sub

    Private Sub ComboPalAnime3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PalNumFlag = 3
    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboPalAnime0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Only the newly checked button acts here. The event for the button losing its check needs no
    ''' handling, because the partner handler sets both combos. ButtonOK_Click reads
    ''' ComboMoveFrame.Enabled, so these two handlers decide which spawn code is generated.
    ''' </summary>
    Private Sub RadioFrameType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFrameType.CheckedChanged

        If RadioFrameType.Checked = True Then
            ComboMoveFrame.Enabled = True
            ComboKey.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Key mode is the mirror image of frame mode: disabling ComboMoveFrame is what sends
    ''' ButtonOK_Click into its key branch.
    ''' </summary>
    Private Sub RadioKeyType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioKeyType.CheckedChanged

        If RadioKeyType.Checked = True Then
            ComboMoveFrame.Enabled = False
            ComboKey.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Switches between entering a fixed spawn position and picking an object number.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' While checked, ComboShowX and ComboShowY are disabled, yet ButtonOK_Click still reads
        ' their Text for the spawn position. It does not read ShowOBJNum.
        If CheckBox1.Checked = True Then
            ComboShowX.Enabled = False
            ComboShowY.Enabled = False
            ShowOBJNum.Enabled = True


        Else
            ComboShowX.Enabled = True
            ComboShowY.Enabled = True
            ShowOBJNum.Enabled = False

        End If

    End Sub
End Class
