Imports System.Reflection

Module StartTests
    ''' <summary>The start creates Form1 as the main form: titled, with its menu and an empty editor.</summary>
    Sub MainWindowStarts()
        Dim start As New VBNET_NesSnesSrcBuilder.My.MyApplication()
        Dim hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Calling OnCreateMainForm through reflection builds the main form without Run, so no
        ' message loop of its own starts.
        start.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(start, Nothing)
        ' MainForm is non-public, so it is read through reflection too.
        Dim main As Form = start.GetType().GetProperty("MainForm", hidden).GetValue(start)
        Check(main Is Forms.Form1, "the main form is Form1")
        main.Show()
        Eq("NesSnesSrcBuilder(byVB.NET)", main.Text, "title")
        Eq("", Forms.Form1.TextBox1.Text, "editor")
        Eq("ファイル NesProc処理 Nesイベント NesImageEditor", String.Join(" ", Forms.Form1.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text)), "menu")
        Eq("新規プロジェクト 保存", String.Join(" ", Forms.Form1.FileMenu.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text)), "file menu")
    End Sub

    Sub SaveWithoutProject()
        Editor("lda #1", 0)
        ' All .txt files under the working folder, subfolders included, are counted before the
        ' save.
        Dim files As Integer = Directory.GetFiles(".", "*.txt", SearchOption.AllDirectories).Length
        Eq(1, Messages(AddressOf Forms.Form1.SaveMenu.PerformClick), "messages")
        ' The count must be unchanged, so the refused save writes no text file anywhere under the
        ' folder.
        Eq(files, Directory.GetFiles(".", "*.txt", SearchOption.AllDirectories).Length, "text files")
        ' No file named only by the extension may appear at the filesystem root either.
        Check(Not File.Exists("/.txt"), "nothing written at the root")
    End Sub

    Sub MenuOpensMenus()
        Forms.Form1.NesProcMenu.PerformClick()
        Check(Forms.NesProc.Visible, "NesProc shown")
        Forms.Form1.NesEventMenu.PerformClick()
        Check(Forms.NesEvent.Visible, "NesEvent shown")
        Forms.NesProc.Hide()
        Forms.NesEvent.Hide()
        ' Before any project the image editor opens with nothing read.
        Forms.Form1.NesImageEditorMenu.PerformClick()
        Check(Forms.NesImageEditor.Visible, "NesImageEditor shown")
        Forms.NesImageEditor.Close()
    End Sub

    Sub CalcInserts()
        ' Caret 8 lies past "start:" and its CRLF, at the start of "end".
        Editor("start:" & vbCrLf & "end", 8)
        Open(Forms.NesProc.Button2)
        With Forms.Calc
            .TextA.Text = "$10"
            .TextB.Text = "#3"
            ' Item 0 yields an add: TextA is loaded, then clc, then adc with TextB's operand.
            .ComboOP.SelectedIndex = 0
            .CheckBox1.Checked = False
            Inserts(.Button1, Lines("\tLDA $10", "\tclc", "\tadc #3"))
        End With
    End Sub

    Sub CalcRefusesEmpty()
        Editor("x", 1)
        Open(Forms.NesProc.Button2)
        With Forms.Calc
            .TextA.Text = ""
            .TextB.Text = "#3"
            .ComboOP.SelectedIndex = 0
            ' Each empty operand is refused separately. The dialog stays open after a refusal, so
            ' it is hidden at the end.
            Refuses(.Button1)
            .TextA.Text = "$10"
            .TextB.Text = ""
            Refuses(.Button1)
            .Hide()
        End With
    End Sub
End Module
