''' <summary>The seven dialogs that NesProc's and NesEvent's buttons open.</summary>
Module NewDialogTests
    Sub WaitVBlank()
        ' Caret 7 lies just past "Reset" and its CRLF. The snippet must therefore land before the
        ' tab-indented sei line, and both neighbours must stay intact.
        Editor("Reset" & vbCrLf & vbTab & "sei" & vbCrLf, 7)
        Open(Forms.NesProc.Button15)
        Forms.WaitVBlank.TextBox1.Text = "vblank1"
        ' The label typed in TextBox1 heads the loop and is also the bpl target. The loop reads
        ' $2002 and branches back while the top bit of that register is clear.
        Inserts(Forms.WaitVBlank.Button1, Lines("vblank1", "\tlda $2002", "\tbpl vblank1"))
    End Sub

    Sub VRAMWrite()
        ' Caret 3 falls after "a" and its CRLF, at the start of "b". Each of the three runs resets
        ' the editor this way, so each insertion is measured alone.
        Editor("a" & vbCrLf & "b", 3)
        Open(Forms.NesProc.Button9)
        With Forms.VRAMWrite
            Check(.RadioButton1.Checked, "書き込み is the default")
            ' Item 4 yields the address $23C0, written high byte then low byte to $2006. A read of
            ' $2002 comes first, which resets the PPU's address latch.
            .ComboBox1.SelectedIndex = 4
            ' A bare number becomes an immediate operand (#5). The "$10" in the next run is kept
            ' as an address operand.
            .TextBox1.Text = "5"
            Inserts(.Button1, Lines("\tlda $2002", "\tlda #$23", "\tsta $2006", "\tlda #$C0", "\tsta $2006", "\tlda #5", "\tsta $2007"))
        End With
        Editor("a" & vbCrLf & "b", 3)
        Open(Forms.NesProc.Button9)
        With Forms.VRAMWrite
            .TextBox1.Text = "$10"
            Inserts(.Button1, Lines("\tlda $2002", "\tlda #$23", "\tsta $2006", "\tlda #$C0", "\tsta $2006", "\tlda $10", "\tsta $2007"))
        End With
        Editor("a" & vbCrLf & "b", 3)
        Open(Forms.NesProc.Button9)
        With Forms.VRAMWrite
            ' A typed address replaces the list choice, and "$3f10" is split into #$3f and #$10.
            .ComboBox1.Text = "$3f10"
            .RadioButton2.Checked = True
            .TextBox1.Text = "<$20"
            ' In read mode $2007 is read twice and only the second value is stored, because the
            ' first read of that port returns the PPU's buffered byte.
            Inserts(.Button1, Lines("\tlda $2002", "\tlda #$3f", "\tsta $2006", "\tlda #$10", "\tsta $2006", "\tlda $2007", "\tlda $2007", "\tsta <$20"))
            ' The dialog is a shared default instance, so writing mode is restored for any later
            ' opening, which checks it as the default.
            .RadioButton1.Checked = True
        End With
    End Sub

    Sub VRAMWriteRefuses()
        Editor("a", 1)
        Open(Forms.NesProc.Button9)
        With Forms.VRAMWrite
            .TextBox1.Text = "5"
            ' These are refused in turn: an address without "$", one with a non-hex digit and one
            ' with five hex digits.
            For Each address As String In New String() {"2000", "$20G0", "$20000"}
                .ComboBox1.Text = address
                Refuses(.Button1)
            Next
            .ComboBox1.Text = "$2000"
            .TextBox1.Text = ""
            Refuses(.Button1)
            ' A refusal leaves the dialog and its menu open, so both are hidden by hand.
            .Hide()
        End With
        Forms.NesProc.Hide()
    End Sub

    Sub SetSpriteAxis()
        Editor(vbTab & "rts" & vbCrLf, 0)
        Open(Forms.NesProc.Button26)
        With Forms.SetSpriteAxis
            ' Sprite 3 becomes the offset +4*3 on both Sprite1_X and Sprite1_Y, at four bytes per
            ' sprite. "$40" stays an address and "100" becomes #100.
            .ComboBox1.SelectedIndex = 3
            .TextBox1.Text = "$40"
            .TextBox2.Text = "100"
            Inserts(.Button1, Lines("\tlda $40", "\tsta Sprite1_X+4*3", "\tlda #100", "\tsta Sprite1_Y+4*3"))
        End With
    End Sub

    Sub HensuSengen()
        Editor("; vars" & vbCrLf, 8)
        Open(Forms.NesProc.Button12)
        With Forms.HensuSengen
            .TextBox1.Text = "score"
            ' Item 256 gives the address $0100.
            .ComboBox1.SelectedIndex = 256
            Inserts(.Button1, Lines("score = $0100"))
        End With
    End Sub

    Sub OBJSengen()
        Editor("; objects" & vbCrLf, 11)
        Open(Forms.NesProc.Button18)
        With Forms.OBJSengen
            .TextBox1.Text = "Jiki"
            ' Object 2 yields four labels on $0300 to $0303, each offset by +4*2, in the order Y,
            ' T, S, X.
            .ComboBox1.SelectedIndex = 2
            Inserts(.Button1, Lines("Jiki_Y = $0300+4*2", "Jiki_T = $0301+4*2", "Jiki_S = $0302+4*2", "Jiki_X = $0303+4*2"))
        End With
    End Sub

    Sub Subroutine()
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button20)
        With Forms.subroutine
            Check(.RadioButton1.Checked, "呼び出し is the default")
            .TextBox1.Text = "Draw"
            Inserts(.Button1, Lines("\tjsr Draw"))
        End With
        Editor("main" & vbCrLf, 6)
        Open(Forms.NesProc.Button20)
        With Forms.subroutine
            ' TextBox1 is not set again, because "Draw" remains from the call run in the same
            ' shared form. The definition puts a named banner comment and a blank line before rts.
            .RadioButton2.Checked = True
            Inserts(.Button1, Lines("Draw", "\t;--------Draw--------", "", "\trts"))
            .RadioButton1.Checked = True
        End With
    End Sub

    Sub Joypad()
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button1)
        With Forms.JOYPAD
            ' Item 4 selects JOY_UP. When the and leaves zero, beq jumps over the handler to the
            ' label taken from TextBox1.
            .ComboBox1.SelectedIndex = 4
            .TextBox1.Text = "noUp"
            Inserts(.Button1, Lines("\tlda <PadDownOneTime", "\tand #JOY_UP", "\tbeq noUp", "\t;--------upが押されたときの処理--------", "", "noUp"))
        End With
    End Sub

    Sub RefuseEmpty()
        ' This single editor state serves as the unchanged "before" text for every refusal below.
        Editor("x", 1)
        Open(Forms.NesProc.Button15)
        Forms.WaitVBlank.TextBox1.Text = ""
        Refuses(Forms.WaitVBlank.Button1)
        Forms.WaitVBlank.Hide()

        Open(Forms.NesProc.Button26)
        With Forms.SetSpriteAxis
            .ComboBox1.SelectedIndex = -1
            .TextBox1.Text = "1"
            .TextBox2.Text = "2"
            Refuses(.Button1)
            .ComboBox1.SelectedIndex = 0
            .TextBox2.Text = ""
            Refuses(.Button1)
            .Hide()
        End With

        Open(Forms.NesProc.Button12)
        With Forms.HensuSengen
            .TextBox1.Text = ""
            Refuses(.Button1)
            .TextBox1.Text = "a"
            ' Both the chosen item and any typed text are cleared, so the address field is empty
            ' either way.
            .ComboBox1.SelectedIndex = -1
            .ComboBox1.Text = ""
            Refuses(.Button1)
            .Hide()
        End With

        Open(Forms.NesProc.Button18)
        With Forms.OBJSengen
            .TextBox1.Text = ""
            Refuses(.Button1)
            .TextBox1.Text = "a"
            .ComboBox1.SelectedIndex = -1
            Refuses(.Button1)
            .Hide()
        End With

        Open(Forms.NesProc.Button20)
        Forms.subroutine.TextBox1.Text = ""
        Refuses(Forms.subroutine.Button1)
        Forms.subroutine.Hide()
        ' The next dialog belongs to NesEvent, so NesProc is hidden here.
        Forms.NesProc.Hide()

        Open(Forms.NesEvent.Button1)
        With Forms.JOYPAD
            .ComboBox1.SelectedIndex = -1
            .TextBox1.Text = "skip"
            Refuses(.Button1)
            .ComboBox1.SelectedIndex = 0
            .TextBox1.Text = ""
            Refuses(.Button1)
            .Hide()
        End With
        Forms.NesEvent.Hide()
    End Sub
End Module
