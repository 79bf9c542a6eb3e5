Imports System.IO
Imports System.Text

''' <summary>
''' Main window. TextBox1 is the source editor that every helper dialog writes into; the fields
''' below are set by NewProject.
''' </summary>
Public Class Form1
    Public DevID As Integer
    Public orgfile As String
    Public SavePath As String
    Public ProjectName As String
    Public SaveFileName As String

    Private Sub NewProjectMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewProjectMenu.Click
        NewProject.Show()
    End Sub

    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        If SavePath = "" Then
            MsgBox("プロジェクトを作成してください。")
            Exit Sub
        End If
        ' NewProject reads the template with Encoding.Default, so the source is written back the same way.
        File.WriteAllText(SavePath & "\" & SaveFileName & ".txt", TextBox1.Text, Encoding.Default)
    End Sub

    Private Sub NesProcMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NesProcMenu.Click
        NesProc.Show()
    End Sub

    Private Sub NesEventMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NesEventMenu.Click
        NesEvent.Show()
    End Sub

    Private Sub NesImageEditorMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NesImageEditorMenu.Click
        NesImageEditor.Show()
    End Sub
End Class
