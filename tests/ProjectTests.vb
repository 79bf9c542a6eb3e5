Imports System.Text

Module ProjectTests
    ''' <summary>Makes a project as a user does: ファイル → 新規プロジェクト, a name, then NES(Nintendo).</summary>
    Function CreateProject(ByVal name As String) As Integer
        Forms.Form1.NewProjectMenu.PerformClick()
        Forms.NewProject.TextBox1.Text = name
        Return Click(Forms.NewProject.Button1)
    End Function

    Sub NewProjectAndSave()
        Eq(0, CreateProject("game"), "messages")
        Dim folder As String = Path.Combine("Project", "NES", "game")
        For Each f As String In New String() {"stg.txt", "lw.spr"}
            Check(File.ReadAllBytes(Path.Combine("nes", f)).SequenceEqual(File.ReadAllBytes(Path.Combine(folder, f))), f & " copied")
        Next
        Dim template As New StringBuilder()
        For Each line As String In File.ReadAllLines(Path.Combine("nes", "stg.txt"))
            template.Append(line & vbCrLf)
        Next
        Eq(";game;NES;game;" & template.ToString(), Forms.Form1.TextBox1.Text, "editor")
        Eq("NesSnesSrcBuilder(byVB.NET) game", Forms.Form1.Text, "title")
        Check(Not Forms.NewProject.Visible, "NewProject hidden")

        Forms.Form1.TextBox1.Text &= vbTab & "nop" & vbCrLf
        Eq(0, Messages(AddressOf Forms.Form1.SaveMenu.PerformClick), "messages")
        Eq(Forms.Form1.TextBox1.Text, File.ReadAllText(Path.Combine(folder, "game.txt"), Encoding.Default), "saved source")
    End Sub

    Sub NewProjectRefusesNames()
        Dim text As String = Forms.Form1.TextBox1.Text
        For Each name As String In New String() {"", "game", "my game", "nes"}
            Eq(1, CreateProject(name), "messages for <" & name & ">")
            Eq("game", String.Join(",", Directory.GetDirectories(Path.Combine("Project", "NES")).Select(Function(d) Path.GetFileName(d))), "project folders after <" & name & ">")
            Eq(text, Forms.Form1.TextBox1.Text, "editor after <" & name & ">")
        Next
        Forms.NewProject.Hide()
    End Sub

    Sub ImageEditorOpens()
        Forms.Form1.NesImageEditorMenu.PerformClick()
        Application.DoEvents()
        Check(Forms.NesImageEditor.Visible, "NesImageEditor shown")
        Forms.NesImageEditor.Close()
    End Sub

    ''' <summary>Tile 1 of the project's lw.spr shows: its low plane in bytes 16-23, its high plane in 24-31.</summary>
    Sub ObjReWritePreview()
        Eq(0, CreateProject("tiles"), "messages")
        Dim chr(8191) As Byte
        chr(16) = &HF0
        chr(24) = &H3C
        chr(23) = &H1
        File.WriteAllBytes(Path.Combine("Project", "NES", "tiles", "lw.spr"), chr)

        Open(Forms.NesProc.Button4)
        With Forms.OBJReWrite
            .ComboBox1.SelectedIndex = 1
            .Refresh()
            Application.DoEvents()
            Dim image As Bitmap = .PictureBox1.Image
            Dim shade As New Dictionary(Of Integer, Integer) From {{50, 0}, {100, 1}, {200, 2}, {255, 3}}
            Dim rows As New List(Of String)
            For y As Integer = 0 To 7
                Dim row As String = ""
                For x As Integer = 0 To 7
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
            .ButtonReset.PerformClick()
            .CheckRec.Checked = True
            .ComboLen.SelectedIndex = 5
            .ButtonC1.PerformClick()
            .ButtonCS.PerformClick()
            .ComboLen.SelectedIndex = 3
            .ButtonB1.PerformClick()
            Eq(Lines("\t.db DO", "\t.db DOS+12", "\t.db SI"), .TextBox1.Text, "notes")
            Eq(Lines("\t.db L8", "\t.db L8", "\t.db L4"), .TextBox2.Text, "lengths")
            .TextMusicName.Text = "song"
            Dim routine As String = Inserted(.ButtonOK)
            Check(routine.StartsWith(vbTab & ";--------APU Create MUSIC Data Table Begin------" & vbCrLf & "PlayMYBGM" & vbCrLf), "routine start")
            Check(routine.Contains(vbTab & "cmp songLL, x" & vbCrLf) AndAlso routine.Contains(vbTab & "lda song, x" & vbCrLf), "routine reads both tables")
            Check(routine.EndsWith(vbTab & ";--------APU Create MUSIC Data Table End--------" & vbCrLf &
                "song:  " & vbTab & Lines("\t.db DO", "\t.db DOS+12", "\t.db SI", "\t.db -1") &
                "songLL:  " & vbTab & Lines("\t.db L8", "\t.db L8", "\t.db L4", "\t.db -1")), "tables with their terminator")
        End With
    End Sub

    Sub MusicWithoutRec()
        Editor("main:" & vbCrLf, 7)
        Open(Forms.NesProc.Button23)
        With Forms.Music
            .ButtonReset.PerformClick()
            .CheckRec.Checked = False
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
            .ComboChg1.Focus()
            Application.DoEvents()
            MouseClickAt(.PictureBox1, 70, 40)
            Eq("$12", .ComboChg1.Text, "second change box")
            Eq("#$12", .ComboBox1.Text, "colour number")
            .Hide()
        End With
        Forms.NesProc.Hide()
    End Sub
End Module
