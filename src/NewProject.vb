' Creates a new project from the name typed in the form, for either an NES or an SNES template.
' The name is validated first, then cmd runs xcopy to copy the template folder under the
' application directory into Project\NES\<name> or Project\SNES\<name>. Once the copy has
' finished, the copied template file is read back, prefixed with a header of name and platform,
' and placed in Form1's editor. Form1's shared fields (DevID, orgfile, SavePath, ProjectName,
' SaveFileName) are written along the way, and the Load handler clears them.
Imports System.IO
Imports System.Text
Imports System.Diagnostics

Public Class NewProject

    ''' <summary>
    ''' Set to the new project's lw.spr path before xcopy runs, whether or not that file is actually
    ''' copied; Load resets it to an empty string.
    ''' </summary>
    Public ThatFile As String

    ''' <summary>
    ''' DevID, orgfile and SavePath are written before any check, so a rejected name still leaves
    ''' them set to the typed value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.DevID = 0
        If Len(TextBox1.Text) <= 0 Then
            MsgBox("プロジェクト名を１文字以上にしてください。")
            Exit Sub
        End If
        Form1.orgfile = TextBox1.Text

        ' Trimming the trailing backslash keeps the separators single: "C:\App\" becomes "C:\App",
        ' giving "C:\App\Project\NES\demo".
        Dim BaseDir As String = System.AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c)
        Dim ProjectPath As String = BaseDir & "\Project\NES\" & TextBox1.Text
        Form1.SavePath = ProjectPath

        ' ディレクトリの存在を確認
        If IO.Directory.Exists(ProjectPath) = True Then
            ' Rejecting an existing folder means xcopy never copies into an earlier project.
            System.Windows.Forms.MessageBox.Show("'" & ProjectPath & "'は" & "存在するので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        ' Only the name is tested; the folders are passed to xcopy in quotes.
        If TextBox1.Text.Contains(" ") Then
            MsgBox("プロジェクト名に半角スペースが含まれていますので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        'コマンドラインに渡せない文字を含む名前は使えないようにする
        If TextBox1.Text.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse TextBox1.Text.Contains("%") Then
            ' The invalid file-name characters include the double quote, so a name cannot close
            ' the quoted xcopy arguments early; % is refused because cmd expands %name% sequences.
            MsgBox("プロジェクト名に使用できない文字が含まれていますので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        '名前が"NES"は使えないようにする
        If TextBox1.Text.ToUpper = "NES" Then
            ' ToUpper makes the comparison case-insensitive, so "nes" and "Nes" are refused too.
            MsgBox("プロジェクト名にNESなので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        ' Stays disabled while the copy runs synchronously, and is enabled again just before the
        ' form hides.
        Button1.Enabled = False


        ' Processオブジェクトを作成する
        Dim p As New Process()
        ' ComSpec(cmd.exe)のパスを取得して、FileNameプロパティに指定する
        p.StartInfo.FileName = System.Environment.GetEnvironmentVariable("ComSpec")

        ' Redirecting output requires UseShellExecute False; CreateNoWindow keeps the cmd console
        ' hidden.
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.RedirectStandardInput = False
        p.StartInfo.CreateNoWindow = True
        'ﾌｧｲﾙの存在確認に使う
        'form1で解析中アニメーション処理を出すかどうかの判断に利用する
        ThatFile = BaseDir & "\Project\NES\" & TextBox1.Text & "\lw.spr"
        'コマンドラインを指定
        p.StartInfo.Arguments = "/c " & _
                                "xcopy """ & BaseDir & "\nes\" & """ """ & BaseDir & "\Project\NES\" & TextBox1.Text & "\"""
        ' コマンドの実行
        p.Start()

        ' Reading to the end before WaitForExit keeps the child from stalling on a full output
        ' pipe, and the copy has finished before stg.txt is opened below.
        Dim results As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        p.Close()

        '出力された結果を表示する
        Console.WriteLine(results)


        '初回にテンプレートを読み込む
        Dim sr As StreamReader = New StreamReader(ProjectPath & "\stg.txt", System.Text.Encoding.Default)    '開くテキストファイル
        ' The template is read where xcopy put it, under BaseDirectory, whatever the working
        ' directory. CInt of the byte length is only a capacity hint and overflows for files
        ' over 2 GB.
        Dim TemplateTxt As StringBuilder = New StringBuilder(CInt((New FileInfo(ProjectPath & "\stg.txt")).Length))
        ' The builder is already empty; this only resets the length and keeps the preallocated
        ' capacity.
        TemplateTxt.Length = 0

        'まず 最初に選択されたプラットホームをデフォルトに
        TemplateTxt.Append(";" & TextBox1.Text & ";" & "NES" & ";" & TextBox1.Text & ";")

        ' The header has no line break, so the first template line joins it: header
        ' ";demo;NES;demo;" plus a first line "x" gives ";demo;NES;demo;x". Every line is
        ' rewritten ending in vbNewLine.
        While sr.Peek <> -1
            TemplateTxt.Append(sr.ReadLine & vbNewLine)
        End While
        sr.Close()
        Form1.Text = "NesSnesSrcBuilder(byVB.NET) " & TextBox1.Text

        'テンプレート設定
        Form1.TextBox1.Text = TemplateTxt.ToString

        '入力フォームに ファイル名を設定しておく
        Form1.ProjectName = TextBox1.Text
        ' Both name fields get the bare name, while the folder is held in SavePath.
        Form1.SaveFileName = TextBox1.Text
        Button1.Enabled = True
        ' Hide keeps this instance and ThatFile available to Form1.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Load runs only before the form is first shown, so hiding and showing it again does not clear
    ''' these fields.
    ''' </summary>
    Private Sub NewProject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThatFile = ""
        Form1.SaveFileName = ""
        Form1.ProjectName = ""
        Form1.SavePath = ""
        TextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Follows the same steps as the NES handler, but sets DevID to 1, uses the SNES folders, reads
    ''' stg.asm and writes "SNES" in the header; the reserved-name check is not made here.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.DevID = 1
        If Len(TextBox1.Text) <= 0 Then
            MsgBox("プロジェクト名を１文字以上にしてください。")
            Exit Sub
        End If
        Form1.orgfile = TextBox1.Text

        Dim BaseDir As String = System.AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c)
        Dim ProjectPath As String = BaseDir & "\Project\SNES\" & TextBox1.Text
        Form1.SavePath = ProjectPath
        ' ディレクトリの存在を確認
        If IO.Directory.Exists(ProjectPath) = True Then
            System.Windows.Forms.MessageBox.Show("'" & ProjectPath & "'は" & "存在するので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        If TextBox1.Text.Contains(" ") Then
            MsgBox("プロジェクト名に半角スペースが含まれていますので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        'コマンドラインに渡せない文字を含む名前は使えないようにする
        If TextBox1.Text.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse TextBox1.Text.Contains("%") Then
            MsgBox("プロジェクト名に使用できない文字が含まれていますので別のプロジェクト名にしてください")
            TextBox1.Text = ""
            Exit Sub
        End If

        Button1.Enabled = False


        ' Processオブジェクトを作成する
        Dim p As New Process()
        ' ComSpec(cmd.exe)のパスを取得して、FileNameプロパティに指定する
        p.StartInfo.FileName = System.Environment.GetEnvironmentVariable("ComSpec")

        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.RedirectStandardInput = False
        p.StartInfo.CreateNoWindow = True
        'ﾌｧｲﾙの存在確認に使う
        'form1で解析中アニメーション処理を出すかどうかの判断に利用する
        ThatFile = BaseDir & "\Project\SNES\" & TextBox1.Text & "\lw.spr"
        'コマンドラインを指定
        p.StartInfo.Arguments = "/c " & _
                                "xcopy """ & BaseDir & "\SNES\" & """ """ & BaseDir & "\Project\SNES\" & TextBox1.Text & "\"""
        ' コマンドの実行
        p.Start()

        Dim results As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        p.Close()

        '出力された結果を表示する
        Console.WriteLine(results)


        '初回にテンプレートを読み込む
        Dim sr As StreamReader = New StreamReader(ProjectPath & "\stg.asm", System.Text.Encoding.Default)    '開くテキストファイル
        Dim TemplateTxt As StringBuilder = New StringBuilder(CInt((New FileInfo(ProjectPath & "\stg.asm")).Length))
        TemplateTxt.Length = 0

        'まず 最初に選択されたプラットホームをデフォルトに
        TemplateTxt.Append(";" & TextBox1.Text & ";" & "SNES" & ";" & TextBox1.Text & ";")

        ' As with the NES template, the header and the first line of stg.asm end up on the same
        ' line.
        While sr.Peek <> -1
            TemplateTxt.Append(sr.ReadLine & vbNewLine)
        End While
        sr.Close()
        Form1.Text = "NesSnesSrcBuilder(byVB.NET) " & TextBox1.Text

        'テンプレート設定
        Form1.TextBox1.Text = TemplateTxt.ToString

        '入力フォームに ファイル名を設定しておく
        Form1.ProjectName = TextBox1.Text
        Form1.SaveFileName = TextBox1.Text
        Button1.Enabled = True
        Me.Hide()
    End Sub


End Class
