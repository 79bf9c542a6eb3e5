''' <summary>The first commit's helper dialogs, each opened from NesProc's menu.</summary>
Module NesProcTests
    Sub MoveSprite()
        ' "loop" plus CRLF is 6 characters, the offset passed with it.
        Editor("loop" & vbCrLf, 6)
        Open(Forms.NesProc.Button1)
        With Forms.MoveSprite
            ' The list items carry a leading space, as Str gives. So sprite index 5 appears as "4*
            ' 5", and the increments appear as "# 2" and "# 3".
            .ComboBox1.SelectedIndex = 5
            .RadioButton1.Checked = True
            .ComboX.SelectedIndex = 3
            .ComboY.SelectedIndex = 2
            ' The Y increment is expected before the X one. Each is a load, clc, adc and store on
            ' the sprite's byte, and a closing marker line follows.
            Inserts(.Button1, Lines("\t;-----Y増分 jsr SetSpriteの前に置くこと-----", "\tLDA Sprite1_Y+4* 5", "\tclc", "\tadc # 2", "\tsta Sprite1_Y+4* 5",
                "\t;-----X増分 jsr SetSpriteの前に置くこと-----", "\tLDA Sprite1_X+4* 5", "\tclc", "\tadc # 3", "\tsta Sprite1_X+4* 5",
                "\t;------------OBJ MOVE PROC---------------------"))
        End With
    End Sub

    Sub PowBinN()
        Editor("loop" & vbCrLf, 6)
        Open(Forms.NesProc.Button16)
        With Forms.POW_BIN_N_
            .ComboBox1.SelectedIndex = 16
            .RadioButton4.Checked = True
            ' ComboBox1 index 16 appears as "<$10" (16 is $10). RadioButton4 expects a remainder
            ' by 16, written as "and # 15", one less than the divisor. The final marker has no
            ' line break after it.
            Inserts(.Button1, Lines("\t;--------Aを 16で割った余り--------", "\tlda <$10", "\tand # 15", "\tsta <$10") & vbTab & ";------------------------------")
        End With
    End Sub

    Sub SwapRem()
        Editor("loop" & vbCrLf, 6)
        Open(Forms.NesProc.Button22)
        With Forms.SwapRem
            .RadioButton1.Checked = True
            .RadioADR.Checked = True
            .ComboBox1.SelectedIndex = 16
            ' Index 16 gives "<$10" and index 512 gives "$0200" (512 is $200). The swap keeps the
            ' first value in X while A moves the second, so the expected code uses no spare RAM.
            .ComboBox2.SelectedIndex = 512
            Inserts(.Button1, Lines("\tlda $0200", "\ttax", "\tlda <$10", "\tsta $0200", "\ttxa", "\tsta <$10"))
        End With
    End Sub

    Sub CopyToPlus()
        Editor("ab cd" & vbCrLf, 1, 3)
        Open(Forms.NesProc.Button27)
        With Forms.COPYtoPLUS
            .RadioPLUS.Checked = True
            .ComboVALUE.SelectedIndex = 1
            .TextSRC.Text = "<$10"
            .TextDEST.Text = "<$11"
            ' ComboVALUE index 1 expects "#16", added after clc on the way from source to
            ' destination.
            Inserts(.Button1, Lines("\tLDA <$10", "\tclc", "\tadc #16", "\tSTA <$11"))
        End With
    End Sub

    Sub BgObjShow()
        ' "Reset" plus CRLF is 7 characters.
        Editor("Reset" & vbCrLf, 7)
        Open(Forms.NesProc.Button3)
        With Forms.BGOBJ_Show
            .CheckVBlank.Checked = True
            .CheckVRAMINC.Checked = True
            .CheckShowOBJ.Checked = True
            .CheckShowBG.Checked = False
            .CheckColor.Checked = False
            .ComboShowNamePage.SelectedIndex = 2
            ' Compared with BgObjShowBits, VBlank and VRAMINC set bits 7 and 2 of the $2000 byte,
            ' and page index 2 puts 10 in the low bits. Bits 6 and 3 stay set in every case. OBJ
            ' alone gives bit 4 of $2001.
            Inserts(.Button1, Lines("\t--------VRAM Setting I/O Begin------", "\tlda #%11001110", "\tsta $2000", "\tlda #%00010000", "\tsta $2001", "\t--------VRAM Setting I/O End--------"))
        End With
    End Sub

    ''' <summary>The other side of each box, the other name tables, and a typed page that is none of them.</summary>
    Sub BgObjShowBits()
        ' Page indexes 0, 1 and 3 expect low bits 00, 01 and 11, which with index 2 above covers
        ' all four pages. ShowBG with Color expects bits 3 and 0 of $2001.
        For Each t As Tuple(Of Integer, String) In {Tuple.Create(0, "01001000"), Tuple.Create(1, "01001001"), Tuple.Create(3, "01001011")}
            Editor("", 0)
            Open(Forms.NesProc.Button3)
            With Forms.BGOBJ_Show
                .CheckVBlank.Checked = False
                .CheckVRAMINC.Checked = False
                .CheckShowOBJ.Checked = False
                .CheckShowBG.Checked = True
                .CheckColor.Checked = True
                .ComboShowNamePage.SelectedIndex = t.Item1
                Inserts(.Button1, Lines("\t--------VRAM Setting I/O Begin------", "\tlda #%" & t.Item2, "\tsta $2000", "\tlda #%00001001", "\tsta $2001", "\t--------VRAM Setting I/O End--------"))
            End With
        Next
        Editor("x", 1)
        Open(Forms.NesProc.Button3)
        With Forms.BGOBJ_Show
            ' A typed page "7", which is not one of the four offered, and an empty page are both
            ' expected to be refused.
            .ComboShowNamePage.SelectedIndex = -1
            .ComboShowNamePage.Text = "7"
            Refuses(.Button1)
            .ComboShowNamePage.Text = ""
            Refuses(.Button1)
            ' CheckColor is left off, because later openings of this dialog see the state set
            ' here.
            .CheckColor.Checked = False
            .Hide()
        End With
        Forms.NesProc.Hide()
    End Sub

    Sub ObjReWrite()
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesProc.Button4)
        With Forms.OBJReWrite
            .ComboBox3.SelectedIndex = 5
            .TextBox2.Text = "$40"
            .TextBox1.Text = "100"
            .ComboBox1.SelectedIndex = 1
            .ComboBox2.SelectedIndex = -1
            .ComboBox2.Text = "2"
            ' Sprite 5 expects x = 5*4, made by two asl. The stores land on offset 0 ($40), offset
            ' 3 (100, after three inx), offset 1 (1, after two dex) and offset 2 (typed "2", after
            ' one inx). Listed index 1 gives "# 1", while typed "2" gives "#2" without the space.
            Inserts(.Button1, Lines("\tlda # 5", "\tasl a", "\tasl a ", "\ttax", "\tlda $40", "\tsta $0300,x", "\tlda # 100",
                "\tinx", "\tinx", "\tinx", "\tsta $0300,x", "\tlda # 1", "\tdex", "\tdex", "\tsta $0300,x", "\tlda #2", "\tinx", "\tsta $0300,x"))
        End With
    End Sub

    Sub BGWrite()
        ' "a" plus CRLF is 3 characters.
        Editor("a" & vbCrLf, 3)
        Open(Forms.NesProc.Button5)
        With Forms.BGWrite
            .CheckCLS.Checked = False
            .CheckScroll.Checked = True
            .ComboBox1.Text = "3"
            .ComboBox2.SelectedIndex = 4
            .ComboBox3.Text = "$10"
            .ComboScrollX.SelectedIndex = 0
            .ComboScrollY.Text = "0"
            ' Typed "3" expects "#3", and list index 4 expects "# 4". The tile "$10" is loaded as
            ' an address. ComboScrollX index 0 expects <ScrollX, and the typed "0" expects the
            ' immediate "#0".
            Inserts(.Button1, Lines("\t", "\tLDX #3", "\tLDY # 4", "\tLDA $10", "\tJSR WriteBG", "\tLDA <ScrollX", "\tsta $2005", "\tLDA #0", "\tsta $2005"))
        End With
        Editor("a" & vbCrLf, 3)
        Open(Forms.NesProc.Button5)
        With Forms.BGWrite
            ' CheckCLS expects rendering switched off with %00000110 before the write and back on
            ' with %00011110 after it. "TILE" lacks "$", so it becomes "#TILE". ComboScrollY index
            ' 0 gives <ScrollY.
            .CheckCLS.Checked = True
            .ComboBox3.Text = "TILE"
            .ComboScrollX.Text = "$30"
            .ComboScrollY.SelectedIndex = 0
            Inserts(.Button1, Lines("\t\tlda #%00000110", "\tsta $2001", "", "\tLDX #3", "\tLDY # 4", "\tLDA #TILE", "\tJSR WriteBG",
                "\tLDA $30", "\tsta $2005", "\tLDA <ScrollY", "\tsta $2005", "\tlda #%00011110", "\tsta $2001"))
        End With
        Editor("a" & vbCrLf, 3)
        Open(Forms.NesProc.Button5)
        With Forms.BGWrite
            .ComboBox1.Text = "$20"
            .ComboBox2.Text = "7"
            .ComboScrollX.Text = "ScrollX"
            .ComboScrollY.Text = "$31"
            ' Button2 expects a read set-up: X and Y are stored to WX and WY before JSR SetRead,
            ' and the scroll pair goes through X instead of A. Typed "ScrollX" gives "<ScrollX",
            ' as index 0 did.
            Inserts(.Button2, Lines("\tLDX $20", "\tSTX WX", "\tLDY #7", "\tSTY WY", "\tJSR SetRead", "\tLDX <ScrollX", "\tstx $2005", "\tLDX $31", "\tstx $2005"))
        End With
    End Sub

    Sub BGScroll()
        ' Offset 5 falls after "NMI" and CRLF but before the tab and rti, so the block lands above
        ' rti.
        Editor("NMI" & vbCrLf & vbTab & "rti", 5)
        Open(Forms.NesProc.Button6)
        With Forms.BGScroll
            .ComboBox1.SelectedIndex = 2
            .ComboBoxX.Text = "5"
            .ComboBoxY.Text = "$20"
            ' Page index 2 expects a base byte ORed with #02. The $2002 read comes before the two
            ' $2005 writes, X first and then Y.
            Inserts(.Button1, Lines("\tLDA #%01001000", "\tORA #02", "\tSTA $2000", "\tLDA $2002", "\tLDX # 5", "\tSTX $2005", "\tLDY $20", "\tSTY $2005"))
        End With
        Editor("", 0)
        Open(Forms.NesProc.Button6)
        With Forms.BGScroll
            .ComboBox1.Text = "$0F"
            .ComboBoxX.Text = "$21"
            .ComboBoxY.Text = "-3"
            ' Typed "$0F" is loaded as an address with no ORA, and "-3" becomes the immediate
            ' "#-3".
            Inserts(.Button1, Lines("\tLDA $0F", "\tSTA $2000", "\tLDA $2002", "\tLDX $21", "\tSTX $2005", "\tLDY #-3", "\tSTY $2005"))
        End With
        Editor("", 0)
        Open(Forms.NesProc.Button6)
        With Forms.BGScroll
            .ComboBox1.SelectedIndex = -1
            .ComboBox1.Text = "%10001001"
            ' Typed binary "%10001001" gets "#" and no ORA. X and Y keep the values from the
            ' second case.
            Inserts(.Button1, Lines("\tLDA #%10001001", "\tSTA $2000", "\tLDA $2002", "\tLDX $21", "\tSTX $2005", "\tLDY #-3", "\tSTY $2005"))
        End With
    End Sub

    Sub KurikaeshiLoop()
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button10)
        With Forms.KurikaeshiLoop
            .RadioNormal.Checked = True
            .TextLoopLabel.Text = "loop1"
            .ComboLoopvari.SelectedIndex = 0
            .ComboInit.Text = "0"
            .ComboZoubun.SelectedIndex = 1
            .ComboNUM.SelectedIndex = 10
            .ComboJouken.SelectedIndex = 2
            ' Index 0 picks register X. Start 0, step index 1 (1), count index 10 (10) and
            ' condition index 2 give an increment through A and a loop closed by cpx #10 and bne.
            Inserts(.OKButton, Lines("\tldx #0", "loop1", "\ttxa ", "\tclc", "\tadc #1", "\ttax", "\tcpx #10", "\tbne loop1"))
        End With
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button10)
        With Forms.KurikaeshiLoop
            .ComboLoopvari.Text = "<$10"
            .ComboJouken.SelectedIndex = 1
            ' A memory loop variable expects A to hold the count, stored to <$10 on each pass.
            ' Condition index 1 closes the loop with bcc.
            Inserts(.OKButton, Lines("\tlda #0", "loop1", "\tclc", "\tadc #1", "\tsta <$10", "\tcmp #10", "\tbcc loop1"))
        End With
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button10)
        With Forms.KurikaeshiLoop
            .RadioObjLoop.Checked = True
            .ComboLoopvari.SelectedIndex = 0
            .ComboJouken.SelectedIndex = 2
            .CheckChgX.Checked = True
            .Com1.SelectedIndex = 0
            .ComboX.SelectedIndex = 2
            .CheckChgY.Checked = True
            .Com2.SelectedIndex = 1
            .ComboY.SelectedIndex = 100
            .CheckChgTile.Checked = False
            .CheckChgStatus.Checked = False
            ' The object loop expects a leading blank line. X is changed by adding 2 (Com1 index
            ' 0) and Y is set to 100 (Com2 index 1), both through Jiki_X and Jiki_Y indexed by the
            ' loop register.
            Inserts(.OKButton, vbCrLf & Lines("\tldx #0", "loop1", "\t ", "\tlda Jiki_X, x", "\tclc", "\tadc #2", "\tsta Jiki_X, x", "\tlda #100", "\tsta Jiki_Y,x", "",
                "\ttxa", "\tclc", "\tadc #1", "\ttax ", "\tcpx #10", "\tbne loop1"))
        End With
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button10)
        With Forms.KurikaeshiLoop
            .ComboLoopvari.SelectedIndex = 1
            ' Loop variable index 1 switches every register use to Y, including tya, tay and cpy.
            Inserts(.OKButton, vbCrLf & Lines("\tldy #0", "loop1", "\t ", "\tlda Jiki_X, y", "\tclc", "\tadc #2", "\tsta Jiki_X, y", "\tlda #100", "\tsta Jiki_Y,y", "",
                "\ttya", "\tclc", "\tadc #1", "\ttay ", "\tcpy #10", "\tbne loop1"))
            ' RadioNormal is restored so that later openings start in the plain loop mode.
            .RadioNormal.Checked = True
        End With
    End Sub

    Sub PalletChangeOK()
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button13)
        With Forms.PalletChange
            .ComboAdr1.SelectedIndex = 0
            .ComboAdr2.SelectedIndex = 1
            .ComboBox1.Text = "#$12"
            .TextSubName.Text = "PalAnime"
            .TextPalTBL.Text = "PalTbl"
            .ComboFrameWait.SelectedIndex = 30
            .ComboChangeCount.SelectedIndex = 1
            .ComboChg0.Text = "$12"
            .ComboChg1.Text = "$21"
            .CheckCLS.Checked = False
            .CheckScroll.Checked = True
            ' Expects PalAnime with address bytes $3F and $04 from ComboAdr1 and ComboAdr2 indexes
            ' 0 and 1. It also expects a WaitPal counter compared to 30 (frame wait index 30),
            ' PalIndex wrapping at 2 (change count index 1), the table ".db $12,$21" from
            ' ComboChg0 and ComboChg1, and CheckScroll's zero writes to $2005.
            Inserts(.Button1, Lines("PalAnime", "\t;-----------パレットの色を変える-----------", "\tlda #$3F\t;sokuchi", "\tsta $2006", "\tinc <WaitPal", "\tlda <WaitPal",
                "\tcmp #30", "\tbcc .skip", "\tlda #0", "\tsta <WaitPal", "\tinc <PalIndex", "\tlda #$04;sokuchi", "\tsta $2006", "\t", "\tldx <PalIndex", "\tcpx #2",
                "\tbne .skip2", "\tldx #0", "\tstx <PalIndex", ".skip2", "\tlda PalTbl,x", "\tsta $2007\t;VRAMに書き込み", ".skip", "\t;スクロール位置",
                "\tldy #$00", "\tlda $2002 ;次はX", "\tsty $2005", "\tsty $2005", "\t  ", "\t;-----------パレットの色を変えた-----------", "\trts", "", "",
                "PalTbl .db $12,$21", ""))
        End With
    End Sub

    Sub BG16x16()
        Editor("draw" & vbCrLf, 6)
        Open(Forms.NesProc.Button14)
        With Forms.BG16x16
            .ComboBox1.Text = "3"
            .ComboBox2.Text = "$05"
            .ComboBox3.SelectedIndex = 7
            .ComboBox4.SelectedIndex = 0
            .ComboBox5.SelectedIndex = 129
            .CheckCLS.Checked = True
            .CheckScrollSet.Checked = True
            ' Typed "3" becomes "#3", "$05" stays an address, tile index 7 gives "# 7" and
            ' ComboBox4 index 0 gives <ScrollX. CheckCLS wraps the call with rendering switched
            ' off and back on.
            Inserts(.Button1, Lines("\tlda #%00000110", "\tsta $2001", "\tldx #3", "\tldy $05", "\tlda # 7", "\tjsr Draw16x16BG",
                "\tlda <ScrollX", "\tsta $2005", "\tlda # 0", "\tsta $2005", "\tlda #%00011110", "\tsta $2001"))
        End With
        Editor("draw" & vbCrLf, 6)
        Open(Forms.NesProc.Button14)
        With Forms.BG16x16
            .ComboBox1.Text = "PosX"
            .ComboBox4.SelectedIndex = -1
            .ComboBox4.Text = "#8"
            .CheckCLS.Checked = False
            ' Typed "PosX" is loaded as it stands, unlike BGWrite's "#TILE", and typed "#8" passes
            ' unchanged. With CheckCLS off, both $2001 writes are dropped.
            Inserts(.Button1, Lines("\tldx PosX", "\tldy $05", "\tlda # 7", "\tjsr Draw16x16BG", "\tlda #8", "\tsta $2005", "\tlda # 0", "\tsta $2005"))
        End With
    End Sub

    Sub Sound()
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button8)
        With Forms.Sound
            .ComboBox1.SelectedIndex = 0
            .ComboBox2.SelectedIndex = 2
            .ComboBox3.SelectedIndex = 2
            .ComboBox4.SelectedIndex = 0
            ' Channel index 0 with note index 2 and octave index 2 expects "RE+12+12", one "+12"
            ' per octave step, stored to <note before jsr SoundPlay.
            Inserts(.Button1, Lines("\tlda #RE+12+12", "\tsta <note", "\tjsr SoundPlay") & vbTab & ";ノートREを再生します")
        End With
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button8)
        With Forms.Sound
            .ComboBox1.SelectedIndex = 2
            .ComboBox4.SelectedIndex = -1
            .ComboBox4.Text = "110"
            ' Channel index 2 writes $400A and $400B directly. Typed 110 expects LOW( 504) and
            ' HIGH( 504), and the jsr is commented out.
            Inserts(.Button1, Lines("\tlda #LOW( 504)", "\tsta $400A", "\tlda #HIGH( 504)", "\tsta $400B", "\t;jsr SoundPlay", "\tlda #$FF", "\tsta $4015"))
        End With
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button8)
        With Forms.Sound
            .ComboBox1.SelectedIndex = 3
            ' Channel index 3 expects fixed bytes to $400E and $400F, a leading blank line, and
            ' the note comment from the note chosen in the first case.
            Inserts(.Button1, vbCrLf & Lines("\tlda #%10000101", "\tsta $400E", "\tlda #%00011000", "\tsta $400F", "\tlda #$FF", "\tsta $4015", "\t;ノートREを再生します"))
        End With
    End Sub

    Sub SoundOctaves()
        For Each t As Tuple(Of Integer, String) In {Tuple.Create(0, "SI")}
            Editor("", 0)
            Open(Forms.NesProc.Button8)
            With Forms.Sound
                .ComboBox1.SelectedIndex = 1
                .ComboBox2.SelectedIndex = 11
                .ComboBox3.SelectedIndex = t.Item1
                .ComboBox4.SelectedIndex = 0
                ' Octave index 0 adds no "+12". Channel index 1 expects note2 and SoundPlay2 in
                ' place of note and SoundPlay.
                Inserts(.Button1, Lines("\tlda #" & t.Item2, "\tsta <note2", "\tjsr SoundPlay2") & vbTab & ";ノートSIを再生します")
            End With
        Next
    End Sub

    Sub LabelAndJump()
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button7)
        With Forms.LabelAndJump
            .CheckBox1.Checked = False
            .TextBox1.Text = "L1"
            .ComboA.SelectedIndex = 16
            .ComboB.Text = "5"
            .ComboJouken.SelectedIndex = 1
            ' With CheckBox1 off, the compare comes first and branches forward to L1 past the
            ' placeholder. ComboA index 16 gives <$10, and condition index 1 gives bcs.
            Inserts(.Button2, Lines("\tlda <$10", "\tcmp #5", "", "\tbcs L1", "\t;-------- -jmp先ラベル記載- --------", "", "L1", "", "\t;-------- ----------------- --------", ""))
        End With
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button7)
        With Forms.LabelAndJump
            .CheckBox1.Checked = True
            .ComboB.Text = "$0300"
            .ComboJouken.SelectedIndex = 6
            ' With CheckBox1 on, the label block comes first and the compare after it, so the
            ' branch goes back. Condition index 6 gives bne, and "$0300" is compared as an
            ' address.
            Inserts(.Button2, Lines("\t;-------- -jmp先ラベル記載- --------", "", "L1", "\t;-------- ----------------- --------", "", "\tlda <$10", "\tcmp $0300", "", "\tbne L1"))
            ' Cleared so that later openings of this dialog start in the forward form.
            .CheckBox1.Checked = False
        End With
    End Sub

    Sub ScreenFullTile()
        Editor("Reset" & vbCrLf, 7)
        Open(Forms.NesProc.Button21)
        With Forms.ScreenFullTile
            .Radio8x8.Checked = True
            .TextBox1.Text = "SCREEN1"
            ' The listing is long, so only three parts are checked: its start, the loads of the
            ' screen's address into <$02, and its end.
            Dim s As String = Inserted(.Button1)
            Check(s.StartsWith(Lines("\t;---8x8(960byte)write--", "\t;----------------------", ".LoadScreen")), "8x8 start")
            Check(s.Contains(Lines("\tlda   #LOW SCREEN1", "\tsta   <$02 ;読み込みアドレスlo", "\tlda   #HIGH SCREEN1")), "8x8 reads the screen's address")
            Check(s.EndsWith(Lines("\tstx   $2005", "\tstx   $2005") & vbTab & ";--------------------------"), "8x8 end")
        End With
        Editor("Reset" & vbCrLf, 7)
        Open(Forms.NesProc.Button21)
        With Forms.ScreenFullTile
            .Radio16x16.Checked = True
            .TextBox1.Text = "Fill"
            .TextBox2.Text = "$24"
            .CheckBox1.Checked = True
            Dim s As String = Inserted(.Button1)
            Check(s.StartsWith(Lines("\t;------16x16Write------", "Fill", "", "\t", "\t;----------------------", "\tlda #%11001000", "\tsta $2000")), "16x16 start")
            Check(s.Contains(Lines(".loopV2", "\tlda    #%00000110", "\tsta    $2001", "\tlda    #$24", "\tsta    <$20")), "16x16 tile")
            Check(s.Contains(Lines("\tsty    <$22", "\tldx    #0", "\tstx    <$21", "\tcpy    #15")), "16x16 column from 0 on each row")
            ' For 16x16, tile $24 is stored to <$20 while rendering is off. The column <$21
            ' restarts at 0 on each row, with the row compared to 15, and $2000 and $2001 are
            ' rewritten at the end.
            Check(s.EndsWith(Lines("\tlda #%11001000", "\tsta $2000", "\tlda #%00011000", "\tsta $2001") & vbTab & ";-------------------------------"), "16x16 end")
            ' Both settings are put back so that later openings start in 8x8 with CheckBox1 off.
            .CheckBox1.Checked = False
            .Radio8x8.Checked = True
        End With
    End Sub

    Sub FillLinerSearch()
        ' Shared by both LinerSearch tests. It sets every name, position and step, and leaves the
        ' mode, counts and sizes to each test.
        With Forms.LinerSearch
            .TextLinerSearch.Text = "Spawn"
            .TextFlagValidate.Text = "Move"
            .TextSyncRAMAndOBJ.Text = "Draw"
            .TextRAMFLAG.Text = "TamaF"
            .TextRAMX.Text = "TamaX"
            .TextRAMY.Text = "TamaY"
            .TextWaitFrame.Text = "WaitF"
            .ComboShowX.Text = "100"
            .ComboShowY.Text = "200"
            .ComboAddX.Text = "0"
            .ComboAddY.Text = "-3"
            .Tama0_X.Text = "Spr_X"
            .Tama0_Y.Text = "Spr_Y"
            .Tama0_T.Text = "Spr_T"
        End With
    End Sub

    Sub LinerSearchFrame()
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button24)
        With Forms.LinerSearch
            FillLinerSearch()
            .RadioFrameType.Checked = True
            .ComboMoveFrame.Text = "30"
            .ComboDelX.SelectedIndex = 2
            .ComboOBJSize.SelectedIndex = 0
            .ComboCount.SelectedIndex = 1
            .ComboTileSize.Text = "5"
            Dim s As String = Inserted(.ButtonOK)
            ' The frame type expects spawning only every 30 frames: WaitF is incremented, compared
            ' to 30 and reset to 0 when it gets there.
            Check(s.StartsWith(Lines("Spawn", "\tINC WaitF", "\tlda <WaitF", "\tcmp #30", "\tbcc .return", "\tlda #0", "\tsta <WaitF")), "frame spawn")
            ' Count index 1 expects two slots in both the spawn loop and the move loop (cpx #2).
            Check(s.Contains(Lines("\tjmp .return ", ".tobasu ", "\tinx ", "\tcpx #2 ")), "spawn over 2 slots")
            Check(s.Contains(Lines("\tbcc .reset", ".tobasu ", "\tinx ", "\tcpx #2 ")), "move over 2 slots")
            Check(s.Contains(Lines("\tlda #100", "\tsta <TamaX,x ", "\tlda #200", "\tsta <TamaY,x ")), "spawn position")
            Check(s.Contains(Lines("Move", "\t;x=0; ")), "move routine")
            ' Step Y -3 expects adc #-3, and removal once Y falls below 10 (ComboDelX index 2).
            Check(s.Contains(Lines("\tadc #-3", "\tsta TamaY,x", "\t\tlda TamaY,x", "\tcmp #10", "\tbcc .reset")), "move and removal")
            ' Size index 0 expects 8x8 drawing: one tile, 5, for both sprites, with slot n copied
            ' to sprite n (Spr_X, then Spr_X+4*1).
            Check(s.EndsWith(Lines("Draw", "\tlda #5", "\tsta Spr_T+4*0", "\tsta Spr_T+4*1", "\tldx #0  ", "\tlda TamaX,x  ", "\tsta Spr_X", "\tlda TamaY,x  ", "\tsta Spr_Y",
                "\tldx #1  ", "\tlda TamaX,x  ", "\tsta Spr_X+4*1", "\tlda TamaY,x  ", "\tsta Spr_Y+4*1")), "8x8 drawing of 2")
        End With
    End Sub

    Sub LinerSearchKey()
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button24)
        With Forms.LinerSearch
            FillLinerSearch()
            .RadioKeyType.Checked = True
            ' Key index 4 expects JOY_UP, the same key as index 4 of JOYPAD's list.
            .ComboKey.SelectedIndex = 4
            .ComboDelX.SelectedIndex = 1
            .ComboOBJSize.SelectedIndex = 1
            ' The count list ends at " 4", with the leading space Str gives, so index 0 below
            ' means one slot.
            Eq(" 4", .ComboCount.Items(.ComboCount.Items.Count - 1), "largest count offered")
            .ComboCount.SelectedIndex = 0
            .ComboTileSize.Text = "3"
            Dim s As String = Inserted(.ButtonOK)
            Check(s.StartsWith(Lines("Spawn", "\tLDA <PadDownOneTime ", "\tand #JOY_UP", "\tbeq .return;押されてないならreturnへ ")), "key spawn")
            ' ComboDelX index 1 expects removal once X reaches 240 (bcs).
            Check(s.Contains(Lines("\t\tlda TamaX,x", "\tcmp #240", "\tbcs .reset")), "removal")
            ' Size index 1 expects 16x16 drawing from four sprites. The tiles are 3, 3+1=4,
            ' 4+$0F=$13 and $13+1=$14, and the X and Y offsets are 0 and 8 from the slot's
            ' position.
            Check(s.EndsWith(Lines("Draw", "\tlda #3", "\tsta Spr_T+4*0", "\tclc", "\tadc #1", "\tsta Spr_T+4*1", "\tclc ", "\tadc #$0F", "\tsta Spr_T+4*2", "\tclc", "\tadc #1", "\tsta Spr_T+4*3",
                "\tldx #0  ", "\tlda TamaX,x  ", "\tsta Spr_X+4*0", "\tsta Spr_X+4*2", "\tclc", "\tadc #8", "\tsta Spr_X+4*1", "\tsta Spr_X+4*3",
                "\tlda TamaY,x  ", "\tsta Spr_Y+4*0", "\tsta Spr_Y+4*1", "\tclc", "\tadc #8", "\tsta Spr_Y+4*2", "\tsta Spr_Y+4*3")), "16x16 drawing of 1")
            ' The frame type is restored for later openings.
            .RadioFrameType.Checked = True
        End With
    End Sub

    Sub SpriteUpdate()
        Editor("NMI" & vbCrLf, 5)
        Open(Forms.NesProc.Button25)
        With Forms.SpriteUpdate
            .TextPal.Text = "3"
            .TextVariaP.Text = "pal"
            .TextOBJNum.Text = "7"
            .TextVariaT.Text = "tile"
            .TextX.Text = "$10"
            .TextVariaX.Text = "sx"
            .TextY.Text = "20"
            .TextVariaY.Text = "sy"
            ' Every value is loaded as an immediate, so "$10" becomes "#$10", unlike the dialogs
            ' where "$" marks an address.
            Inserts(.OK, Lines("\tlda #3", "\tsta pal", "\tlda #7", "\tsta tile", "\tlda #$10", "\tsta sx", "\tlda #20", "\tsta sy"))
        End With
    End Sub

    ''' <summary>Each dialog's required fields: left empty, OK shows its message and inserts nothing.</summary>
    Sub RefuseEmpty()
        ' One editor set-up serves every check here, because each refused click is expected to
        ' insert nothing.
        Editor("x", 1)
        Open(Forms.NesProc.Button1)
        Forms.MoveSprite.ComboBox1.SelectedIndex = -1
        Refuses(Forms.MoveSprite.Button1)
        Forms.MoveSprite.Hide()

        Open(Forms.NesProc.Button16)
        With Forms.POW_BIN_N_
            .ComboBox1.SelectedIndex = -1
            .ComboBox1.Text = ""
            Refuses(.Button1)
            .ComboBox1.Text = "<$10"
            ' With a variable filled in but no radio button checked, the dialog is still expected
            ' to refuse.
            For Each r As RadioButton In {.RadioButton1, .RadioButton2, .RadioButton3, .RadioButton4, .RadioButton5, .RadioButton6, .RadioButton7, .RadioButton8}
                r.Checked = False
            Next
            Refuses(.Button1)
            .Hide()
        End With

        Open(Forms.NesProc.Button5)
        With Forms.BGWrite
            .ComboBox1.Text = "1"
            .ComboBox2.Text = "2"
            .ComboBox3.Text = ""
            .ComboScrollX.Text = "0"
            .ComboScrollY.Text = "0"
            ' Button1 needs the tile (ComboBox3) and Button2 needs the scroll Y. Each is checked
            ' with the other fields filled.
            Refuses(.Button1)
            .ComboBox3.Text = "3"
            .ComboScrollY.Text = ""
            Refuses(.Button2)
            .Hide()
        End With

        Open(Forms.NesProc.Button6)
        Forms.BGScroll.ComboBoxX.Text = ""
        Refuses(Forms.BGScroll.Button1)
        Forms.BGScroll.Hide()

        Open(Forms.NesProc.Button10)
        Forms.KurikaeshiLoop.TextLoopLabel.Text = ""
        Refuses(Forms.KurikaeshiLoop.OKButton)
        Forms.KurikaeshiLoop.Hide()

        Open(Forms.NesProc.Button7)
        Forms.LabelAndJump.TextBox1.Text = ""
        Refuses(Forms.LabelAndJump.Button2)
        Forms.LabelAndJump.Hide()

        Open(Forms.NesProc.Button13)
        With Forms.PalletChange
            ' Each of ComboBox1, the table name and the frame wait is emptied in turn, with the
            ' others restored, and each empty field is expected to be refused.
            .ComboBox1.Text = ""
            Refuses(.Button1)
            .ComboBox1.Text = "#$12"
            .TextPalTBL.Text = ""
            Refuses(.Button1)
            .TextPalTBL.Text = "PalTbl"
            .ComboFrameWait.SelectedIndex = -1
            .ComboFrameWait.Text = ""
            Refuses(.Button1)
            .Hide()
        End With

        Open(Forms.NesProc.Button14)
        Forms.BG16x16.ComboBox5.SelectedIndex = -1
        Forms.BG16x16.ComboBox5.Text = ""
        Refuses(Forms.BG16x16.Button1)
        Forms.BG16x16.Hide()

        Open(Forms.NesProc.Button8)
        Forms.Sound.ComboBox2.SelectedIndex = -1
        Forms.Sound.ComboBox2.Text = ""
        Refuses(Forms.Sound.Button1)
        Forms.Sound.Hide()

        Open(Forms.NesProc.Button21)
        With Forms.ScreenFullTile
            ' The 8x8 mode needs the screen name, and the 16x16 mode needs the tile value.
            .Radio8x8.Checked = True
            .TextBox1.Text = ""
            .TextBox2.Text = "$24"
            Refuses(.Button1)
            .Radio16x16.Checked = True
            .TextBox1.Text = "Fill"
            .TextBox2.Text = ""
            Refuses(.Button1)
            .Hide()
        End With

        Open(Forms.NesProc.Button25)
        Forms.SpriteUpdate.TextVariaY.Text = ""
        Refuses(Forms.SpriteUpdate.OK)
        Forms.SpriteUpdate.Hide()
        ' NesProc is hidden last, after every dialog it opened here.
        Forms.NesProc.Hide()
    End Sub
End Module
