Imports System.Reflection
Imports App = VBNET_NesSnesSrcBuilder.My.MyProject

''' <summary>
''' Runs the tests on one thread, the one the program's default form instances belong to. Each
''' test drives the real forms: it shows them, fills their controls, clicks with PerformClick and
''' reads Form1's editor. A message box is modal, so a timer closes each one and counts it.
''' </summary>
Module TestMain
    Private passed As Integer
    Private failed As Integer
    Private messageCount As Integer

    <STAThread()>
    Sub Main()
        ' NewProject copies the template beside the exe and reads the copy through the working folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If Directory.Exists("Project") Then Directory.Delete("Project", True)

        Dim closer As New Timer()
        closer.Interval = 30
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()

        Run("start: the main window with its title, menu and empty editor", AddressOf StartTests.MainWindowStarts)
        Run("Form1 保存 without a project writes nothing", AddressOf StartTests.SaveWithoutProject)
        Run("Form1 menu opens NesProc, NesEvent and, before a project, NesImageEditor", AddressOf StartTests.MenuOpensMenus)
        Run("Calc inserts its code at the cursor", AddressOf StartTests.CalcInserts)
        Run("Calc refuses empty fields", AddressOf StartTests.CalcRefusesEmpty)

        Run("NewProject copies the template, loads it and 保存 writes it", AddressOf ProjectTests.NewProjectAndSave)
        Run("NewProject refuses bad names without copying", AddressOf ProjectTests.NewProjectRefusesNames)
        Run("Form1 menu opens NesImageEditor on the project", AddressOf ProjectTests.ImageEditorOpens)
        Run("NewProject from another working folder", AddressOf ProjectTests.NewProjectFromOtherFolder)
        Run("NewProject in an install folder with a space", AddressOf ProjectTests.NewProjectInFolderWithSpace)
        Run("OBJReWrite previews the chosen tile of lw.spr", AddressOf ProjectTests.ObjReWritePreview)
        Run("NesImageEditor draws a tile of lw.spr and shows it", AddressOf ProjectTests.ImageEditorDraws)
        Run("Music records played notes with REC and inserts the tune", AddressOf ProjectTests.MusicRecordsAndInserts)
        Run("Music records nothing without REC, and refuses an empty name", AddressOf ProjectTests.MusicWithoutRec)
        Run("PalletChange: a click on the palette fills the chosen change box", AddressOf ProjectTests.PaletteClick)

        Run("WaitVBlank", AddressOf NewDialogTests.WaitVBlank)
        Run("VRAMWrite writes and reads", AddressOf NewDialogTests.VRAMWrite)
        Run("VRAMWrite refuses a bad address or an empty value", AddressOf NewDialogTests.VRAMWriteRefuses)
        Run("SetSpriteAxis", AddressOf NewDialogTests.SetSpriteAxis)
        Run("HensuSengen", AddressOf NewDialogTests.HensuSengen)
        Run("OBJSengen", AddressOf NewDialogTests.OBJSengen)
        Run("subroutine calls and defines", AddressOf NewDialogTests.Subroutine)
        Run("JOYPAD", AddressOf NewDialogTests.Joypad)
        Run("the new dialogs refuse empty fields", AddressOf NewDialogTests.RefuseEmpty)

        Run("MoveSprite", AddressOf NesProcTests.MoveSprite)
        Run("POW_BIN_N_", AddressOf NesProcTests.PowBinN)
        Run("SwapRem", AddressOf NesProcTests.SwapRem)
        Run("COPYtoPLUS inserts after the selection", AddressOf NesProcTests.CopyToPlus)
        Run("BGOBJ_Show", AddressOf NesProcTests.BgObjShow)
        Run("BGOBJ_Show's bits for the other boxes, and a bad page", AddressOf NesProcTests.BgObjShowBits)
        Run("OBJReWrite's OK", AddressOf NesProcTests.ObjReWrite)
        Run("BGWrite writes and reads", AddressOf NesProcTests.BGWrite)
        Run("BGScroll", AddressOf NesProcTests.BGScroll)
        Run("KurikaeshiLoop normal and object loops", AddressOf NesProcTests.KurikaeshiLoop)
        Run("PalletChange's OK", AddressOf NesProcTests.PalletChangeOK)
        Run("BG16x16", AddressOf NesProcTests.BG16x16)
        Run("Sound square, triangle and noise", AddressOf NesProcTests.Sound)
        Run("Sound's second square wave and the note SI", AddressOf NesProcTests.SoundOctaves)
        Run("LabelAndJump forward and backward", AddressOf NesProcTests.LabelAndJump)
        Run("ScreenFullTile 8x8 and 16x16", AddressOf NesProcTests.ScreenFullTile)
        Run("LinerSearch frame spawn with 8x8 drawing", AddressOf NesProcTests.LinerSearchFrame)
        Run("LinerSearch key spawn with 16x16 drawing", AddressOf NesProcTests.LinerSearchKey)
        Run("SpriteUpdate", AddressOf NesProcTests.SpriteUpdate)
        Run("the first commit's dialogs refuse empty fields", AddressOf NesProcTests.RefuseEmpty)

        Run("Variable immediate form, and its range checks", AddressOf NesEventTests.VariableImmediate)
        Run("Variable's $ form branches to its own label, the label first unless 後ろ", AddressOf NesEventTests.VariableAddress)

        closer.Stop()
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    Private Sub Run(ByVal name As String, ByVal test As Action)
        Try
            test()
            passed += 1
            Console.WriteLine("ok   " & name)
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAIL " & name & ": " & ex.Message)
        End Try
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                messageCount += 1
                f.Close()
            End If
        Next
    End Sub

    Public ReadOnly Property Forms As App.MyForms
        Get
            Return App.Forms
        End Get
    End Property

    Private before As String
    Private caret As Integer
    Private menu As Form

    ''' <summary>The editor as a user leaves it before opening a dialog: text, and a caret or selection.</summary>
    Public Sub Editor(ByVal text As String, ByVal start As Integer, Optional ByVal length As Integer = 0)
        Forms.Form1.Show()
        Forms.Form1.TextBox1.Text = text
        Forms.Form1.TextBox1.Select(start, length)
        before = text
        caret = start + length
    End Sub

    ''' <summary>Shows the menu that holds the button and clicks it, as a user opens a dialog.</summary>
    Public Sub Open(ByVal button As Button)
        menu = button.FindForm()
        menu.Show()
        button.PerformClick()
    End Sub

    ''' <summary>Runs a click and returns how many message boxes it showed.</summary>
    Public Function Messages(ByVal click As Action) As Integer
        messageCount = 0
        click()
        Application.DoEvents()
        Return messageCount
    End Function

    Public Function Click(ByVal button As Button) As Integer
        Return Messages(AddressOf button.PerformClick)
    End Function

    ''' <summary>OK inserts exactly the snippet at the caret (see Inserted).</summary>
    Public Sub Inserts(ByVal ok As Button, ByVal snippet As String)
        Eq(snippet, Inserted(ok), "inserted")
    End Sub

    ''' <summary>OK shows a message and leaves the editor as it was.</summary>
    Public Sub Refuses(ByVal ok As Button)
        Check(Click(ok) > 0, ok.FindForm().Name & " shows a message")
        Eq(before, Forms.Form1.TextBox1.Text, "editor")
    End Sub

    ''' <summary>
    ''' The text OK inserted at the caret: the editor less the text it had. OK shows no message and
    ''' hides the dialog and its menu.
    ''' </summary>
    Public Function Inserted(ByVal ok As Button) As String
        Dim dialog As Form = ok.FindForm()
        Eq(0, Click(ok), "messages")
        Check(Not dialog.Visible, dialog.Name & " hidden")
        Check(Not menu.Visible, menu.Name & " hidden")
        Dim now As String = Forms.Form1.TextBox1.Text
        Eq(before.Substring(0, caret), now.Substring(0, caret), "text before the caret")
        Eq(before.Substring(caret), now.Substring(now.Length - (before.Length - caret)), "text after the caret")
        Return now.Substring(caret, now.Length - before.Length)
    End Function

    Public Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Public Sub Eq(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Equals(expected, actual) Then
            Throw New Exception(what & ": expected " & Show(expected) & " but got " & Show(actual))
        End If
    End Sub

    Private Function Show(ByVal value As Object) As String
        If value Is Nothing Then Return "Nothing"
        Return "<" & value.ToString().Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(vbTab, "\t") & ">"
    End Function

    ''' <summary>Raises a control's MouseClick as a click at (x, y) does.</summary>
    Public Sub MouseClickAt(ByVal control As Control, ByVal x As Integer, ByVal y As Integer)
        Dim onMouseClick As MethodInfo = GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        onMouseClick.Invoke(control, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ''' <summary>Lines joined and ended with CRLF, as the dialogs write them.</summary>
    Public Function Lines(ByVal ParamArray text() As String) As String
        Return String.Join(vbCrLf, text).Replace("\t", vbTab) & vbCrLf
    End Function
End Module
