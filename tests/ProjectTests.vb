Imports System.Text

Module ProjectTests
    ''' <summary>Makes a project as a user does: ファイル → 新規プロジェクト, a name, then NES(Nintendo).</summary>
    Function CreateProject(ByVal name As String) As Integer
        ' The result is the number of message boxes NewProject's OK showed; 0 means the project
        ' was made.
        Forms.Form1.NewProjectMenu.PerformClick()
        Forms.NewProject.TextBox1.Text = name
        Return Click(Forms.NewProject.Button1)
    End Function

    Sub NewProjectAndSave()
        Eq(0, CreateProject("game"), "messages")
        Dim folder As String = Path.Combine("Project", "NES", "game")
        For Each f As String In New String() {"stg.txt", "lw.spr"}
            ' Both files are compared byte for byte between the shipped nes folder and the new
            ' project folder.
            Check(File.ReadAllBytes(Path.Combine("nes", f)).SequenceEqual(File.ReadAllBytes(Path.Combine(folder, f))), f & " copied")
        Next
        Dim template As New StringBuilder()
        For Each line As String In File.ReadAllLines(Path.Combine("nes", "stg.txt"))
            ' ReadAllLines drops whatever line endings the template has. Rebuilding with CRLF
            ' after every line, the last included, gives exactly the text the editor must hold.
            template.Append(line & vbCrLf)
        Next
        ' The editor is expected to start with a header of name, platform and name between
        ' semicolons, followed by the template.
        Eq(";game;NES;game;" & template.ToString(), Forms.Form1.TextBox1.Text, "editor")
        Eq("NesSnesSrcBuilder(byVB.NET) game", Forms.Form1.Text, "title")
        Check(Not Forms.NewProject.Visible, "NewProject hidden")

        ' This edit makes the editor differ from the template, so the comparison below proves the
        ' editor text itself is what gets saved.
        Forms.Form1.TextBox1.Text &= vbTab & "nop" & vbCrLf
        Eq(0, Messages(AddressOf Forms.Form1.SaveMenu.PerformClick), "messages")
        Eq(Forms.Form1.TextBox1.Text, File.ReadAllText(Path.Combine(folder, "game.txt"), Encoding.Default), "saved source")
    End Sub

    Sub NewProjectRefusesNames()
        Dim text As String = Forms.Form1.TextBox1.Text
        ' "game" already exists from NewProjectAndSave, which Main runs first. "" and "my game"
        ' cover the empty and spaced cases, and "nes" must be refused as well.
        For Each name As String In New String() {"", "game", "my game", "nes"}
            Eq(1, CreateProject(name), "messages for <" & name & ">")
            ' The NES folder must still hold only "game", so a refused name creates no folder.
            Eq("game", String.Join(",", Directory.GetDirectories(Path.Combine("Project", "NES")).Select(Function(d) Path.GetFileName(d))), "project folders after <" & name & ">")
            Eq(text, Forms.Form1.TextBox1.Text, "editor after <" & name & ">")
        Next
        ' Refusals leave NewProject open.
        Forms.NewProject.Hide()
    End Sub

    Sub ImageEditorOpens()
        Forms.Form1.NesImageEditorMenu.PerformClick()
        ' DoEvents lets the messages queued by showing the form run before the check and Close.
        Application.DoEvents()
        Check(Forms.NesImageEditor.Visible, "NesImageEditor shown")
        Forms.NesImageEditor.Close()
    End Sub

    ''' <summary>NewProject reads the copied template beside the exe, whatever the working folder.</summary>
    Sub NewProjectFromOtherFolder()
        ' Relative paths now resolve in the temp folder, so the template can be found only through
        ' a path based on the exe's folder.
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Eq(0, CreateProject("away"), "messages")
            Check(Forms.Form1.TextBox1.Text.StartsWith(";away;NES;away;"), "template loaded")
        Finally
            ' This is restored in Finally because later tests use paths relative to the exe
            ' folder, such as "Project" and "nes".
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        End Try
    End Sub

    ''' <summary>A space in the install folder is not a space in the project name.</summary>
    Sub NewProjectInFolderWithSpace()
        Dim base As String = AppDomain.CurrentDomain.BaseDirectory
        Dim install As String = Path.Combine(base, "install dir")
        ' A folder left by an earlier run is removed so the copy starts fresh.
        If Directory.Exists(install) Then Directory.Delete(install, True)
        Directory.CreateDirectory(Path.Combine(install, "nes"))
        ' The relative "nes" still resolves to the exe folder, which Main made the working folder.
        For Each f As String In Directory.GetFiles("nes")
            File.Copy(f, Path.Combine(install, "nes", Path.GetFileName(f)), True)
        Next
        ' Mono keeps the domain's live setup here; its ApplicationBase is what BaseDirectory returns.
        Dim setup As AppDomainSetup = GetType(AppDomain).GetProperty("SetupInformationNoCopy", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(AppDomain.CurrentDomain, Nothing)
        ' BaseDirectory values end in a separator, so one is added here to match.
        setup.ApplicationBase = install & "/"
        Try
            Eq(0, CreateProject("spaced"), "messages")
            ' The template must land under the new base, which shows the project is created beside
            ' the reported install folder.
            Check(File.Exists(Path.Combine(install, "Project", "NES", "spaced", "stg.txt")), "template copied")
            Check(Forms.Form1.TextBox1.Text.StartsWith(";spaced;NES;spaced;"), "template loaded")
        Finally
            setup.ApplicationBase = base
        End Try
    End Sub

    ''' <summary>Draw8x8 draws tile 1 of the project's lw.spr, and the form shows what it drew.</summary>
    Sub ImageEditorDraws()
        Forms.Form1.NesImageEditorMenu.PerformClick()
        With Forms.NesImageEditor
            ' Draw8x8 takes a tile number and a top-left corner. The same tile is drawn twice so
            ' that the position is shown to be honoured.
            .Draw8x8(1, 8, 8)
            .Draw8x8(1, 24, 8)
            Dim canvas As Bitmap = .canvas
            ' The canvas red values 50, 100, 200 and 255 map back to pixel values 0 to 3.
            Dim shade As New Dictionary(Of Integer, Integer) From {{50, 0}, {100, 1}, {200, 2}, {255, 3}}
            For Each left As Integer In {8, 24}
                Dim rows As New List(Of String)
                For Each y As Integer In {0, 1, 7}
                    Dim row As String = ""
                    For x As Integer = 0 To 7
                        row &= shade(canvas.GetPixel(left + x, 8 + y).R)
                    Next
                    rows.Add(row)
                Next
                ' The lw.spr read here is the one ObjReWritePreview wrote, since Main runs it just
                ' before. Row 0 is the low plane F0 (11110000) plus twice the high plane 3C
                ' (00111100), giving 11332200. Row 1 is zero, and the low byte 01 of row 7 sets
                ' only the last pixel.
                Eq("11332200 00000000 00000001", String.Join(" ", rows), "tile 1 at " & left)
            Next
            ' The Or of two ARGB values is 0 only if both pixels, just right of the tile and just
            ' below it, are fully transparent.
            Eq(0, canvas.GetPixel(16, 8).ToArgb() Or canvas.GetPixel(8, 16).ToArgb(), "nothing drawn beside or below the tile")
            ' Two paints in a row must give the same picture, so the drawing survives a repaint.
            For i As Integer = 1 To 2
                .Refresh()
                Application.DoEvents()
                Dim shown As Bitmap = .PictureBox1.Image
                ' The shown image has its own colours rather than the canvas shades. A drawn dot
                ' must appear black, and the undrawn area at (16, 8) must show the colour (255,
                ' 200, 0).
                Eq(Color.FromArgb(0, 0, 0).ToArgb(), shown.GetPixel(8, 8).ToArgb(), "a drawn dot after paint " & i)
                Eq(Color.FromArgb(255, 200, 0).ToArgb(), shown.GetPixel(16, 8).ToArgb(), "the background after paint " & i)
            Next
            .Close()
        End With
    End Sub

    ''' <summary>Tile 1 of the project's lw.spr shows: its low plane in bytes 16-23, its high plane in 24-31.</summary>
    Sub ObjReWritePreview()
        Eq(0, CreateProject("tiles"), "messages")
        ' This creates 8192 zero bytes with upper bound 8191. Only three are set: row 0 of both
        ' planes of tile 1 and row 7 of its low plane.
        Dim chr(8191) As Byte
        chr(16) = &HF0
        chr(24) = &H3C
        chr(23) = &H1
        File.WriteAllBytes(Path.Combine("Project", "NES", "tiles", "lw.spr"), chr)

        Open(Forms.NesProc.Button4)
        With Forms.OBJReWrite
            ' Item 1 selects tile 1.
            .ComboBox1.SelectedIndex = 1
            .Refresh()
            Application.DoEvents()
            Dim image As Bitmap = .PictureBox1.Image
            Dim shade As New Dictionary(Of Integer, Integer) From {{50, 0}, {100, 1}, {200, 2}, {255, 3}}
            Dim rows As New List(Of String)
            For y As Integer = 0 To 7
                Dim row As String = ""
                For x As Integer = 0 To 7
                    ' The preview draws each tile pixel as an 8 by 8 block, so sampling at +4
                    ' reads the middle of each block.
                    row &= shade(image.GetPixel(x * 8 + 4, y * 8 + 4).R)
                Next
                rows.Add(row)
            Next
            Eq("11332200 00000000 00000000 00000000 00000000 00000000 00000000 00000001", String.Join(" ", rows), "tile 1")
            .Hide()
        End With
        Forms.NesProc.Hide()
    End Sub

    Sub MusicRecordsAndInserts()
        Editor("main:" & vbCrLf, 7)
        Open(Forms.NesProc.Button23)
        With Forms.Music
            ' Reset clears tables left by any earlier use of the shared dialog.
            .ButtonReset.PerformClick()
            .CheckRec.Checked = True
            ' Item 5 is recorded as L8 and item 3 as L4.
            .ComboLen.SelectedIndex = 5
            .ButtonC1.PerformClick()
            .ButtonCS.PerformClick()
            .ComboLen.SelectedIndex = 3
            .ButtonB1.PerformClick()
            ' C1, CS and B1 are recorded as DO, DOS+12 and SI.
            Eq(Lines("\t.db DO", "\t.db DOS+12", "\t.db SI"), .TextBox1.Text, "notes")
            Eq(Lines("\t.db L8", "\t.db L8", "\t.db L4"), .TextBox2.Text, "lengths")
            .TextMusicName.Text = "song"
            ' Inserted returns only the new text and has already checked that it sits at the
            ' caret.
            Dim routine As String = Inserted(.ButtonOK)
            Check(routine.StartsWith(vbTab & ";--------APU Create MUSIC Data Table Begin------" & vbCrLf & "PlayMYBGM" & vbCrLf), "routine start")
            Check(routine.Contains(vbTab & "cmp songLL, x" & vbCrLf) AndAlso routine.Contains(vbTab & "lda song, x" & vbCrLf), "routine reads both tables")
            ' Each table gets a -1 row after its notes or lengths.
            Check(routine.EndsWith(vbTab & ";--------APU Create MUSIC Data Table End--------" & vbCrLf &
                "song:  " & vbTab & Lines("\t.db DO", "\t.db DOS+12", "\t.db SI", "\t.db -1", "") &
                "songLL:  " & vbTab & Lines("\t.db L8", "\t.db L8", "\t.db L4", "\t.db -1", "")), "tables with their terminator")
        End With
        ' Reopened, OK again: each terminator stays a row of its own.
        Editor("main:" & vbCrLf, 7)
        ' There is no reset here. The tables from the first OK, with their -1, are still in the
        ' text boxes, so a second -1 follows.
        Open(Forms.NesProc.Button23)
        Check(Inserted(Forms.Music.ButtonOK).EndsWith("song:  " & vbTab & Lines("\t.db DO", "\t.db DOS+12", "\t.db SI", "\t.db -1", "\t.db -1", "") &
            "songLL:  " & vbTab & Lines("\t.db L8", "\t.db L8", "\t.db L4", "\t.db -1", "\t.db -1", "")), "tables after a second OK")
    End Sub

    Sub MusicWithoutRec()
        Editor("main:" & vbCrLf, 7)
        Open(Forms.NesProc.Button23)
        With Forms.Music
            .ButtonReset.PerformClick()
            .CheckRec.Checked = False
            ' With REC off, playing a note or a rest adds nothing to either table.
            .ButtonC1.PerformClick()
            .ButtonRest.PerformClick()
            Eq("", .TextBox1.Text & .TextBox2.Text, "tables")
            .TextMusicName.Text = ""
            Refuses(.ButtonOK)
            .Close()
        End With
        Forms.NesProc.Hide()
    End Sub

    Sub PaletteClick()
        Open(Forms.NesProc.Button13)
        With Forms.PalletChange
            .ComboChangeCount.SelectedIndex = 1
            ' Focus marks which change box the palette click fills, and DoEvents lets the focus
            ' take effect before the click.
            .ComboChg1.Focus()
            Application.DoEvents()
            ' The click goes through the protected OnMouseClick at a point inside the palette
            ' picture, without a real mouse.
            MouseClickAt(.PictureBox1, 70, 40)
            Eq("$12", .ComboChg1.Text, "second change box")
            ' ComboBox1 gets the same colour as an immediate operand.
            Eq("#$12", .ComboBox1.Text, "colour number")
            .Hide()
        End With
        Forms.NesProc.Hide()
    End Sub
End Module
