''' <summary>
''' Previews one 8x8 tile from the current project's pattern file and generates 6502 assembly that
''' writes a sprite entry into the table at $0300. Load fills the three combo boxes with tile
''' numbers 0-255, palettes 0-3 and slots 0-63. Choosing a tile stores its index in IndexPointer and
''' invalidates the form, so every paint rereads the file and redraws that tile. The button inserts
''' the generated code into Form1's editor and hides this form and NesProc.
''' </summary>
Public Class OBJReWrite
    Dim tbl(16) As Byte
    Dim ObjFileName As String
    Dim IndexPointer As Integer
    Dim PalNum As Integer
    Dim SpriteNum As Integer

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged

        ' Items are added in order from 0, so the selected index equals the tile number shown;
        ' Invalidate makes Paint run again with it.
        IndexPointer = Me.ComboBox1.SelectedIndex
        Me.Invalidate()
    End Sub

    Private Sub OBJReWrite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        ' Str gives non-negative numbers a leading space, and these item texts later go straight
        ' into the generated lda operands.
        For i As Integer = 0 To 255
            ComboBox1.Items.Add(Str(i))
        Next
        For i As Integer = 0 To 3

            ComboBox2.Items.Add(Str(i))
        Next
        For i As Integer = 0 To 63

            ComboBox3.Items.Add(Str(i))
        Next

        Call InData(0, &HFB)
        Call InData(1, &HE5)
        Call InData(2, &HC5)
        Call InData(3, &H99)
        Call InData(4, &H91)
        Call InData(5, &H81)
        Call InData(6, &H91)
        Call InData(7, &HE7)
        Call InData(8, &H3C)
        Call InData(9, &H7E)
        Call InData(10, &H76)
        Call InData(11, &H7E)
        Call InData(12, &H1C)
        Call InData(13, &H18)
        Call InData(14, &H18)
        Call InData(15, &H18)

    End Sub
    ''' <summary>
    ''' Num must be 0-16 because tbl has 17 elements, and Data must fit in a byte.
    ''' </summary>
    Sub InData(ByVal Num As Integer, ByVal Data As Integer)
        tbl(Num) = Data

    End Sub

    Private Sub OBJReWrite_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim p1(10, 16) As Integer 'パレット１
        Dim PMem(8, 16) As Integer 'パレットメモリ

        ' 257 rows of 16 bytes, one row per tile: its first 8 bytes are the low bit plane and the
        ' next 8 the high plane.
        Dim tref(256, 15) As Byte

        ' The read fills the 4097 bytes from the start of the file; a shorter file leaves the rest
        ' zero.
        Dim buf(4096) As Byte 'バッファ
        If NewProject.ThatFile = "" Then
            MsgBox("Fileが開けません")
            Me.Hide()
            Exit Sub
        End If
        Dim stream As System.IO.FileStream = New System.IO.FileStream(NewProject.ThatFile, IO.FileMode.Open, IO.FileAccess.Read)

        stream.Read(buf, 0, buf.Length)
        stream.Close()
        ' Row is i \ 16 and column i Mod 16, so byte 35 lands in tile 2, byte 3, and the final
        ' byte 4096 lands in row 256, column 0.
        For i As Integer = 0 To buf.Length - 1
            Dim y As Integer
            Dim x As Integer
            y = i \ tref.GetLength(1)
            x = i Mod tref.GetLength(1)
            tref(y, x) = buf(i)
        Next

        ' p1(j, i) receives bit j of byte i, least significant bit first; the shifts change only
        ' this local copy of the tile, which is rebuilt on every paint.
        For i As Integer = 0 To 15
            For j As Integer = 0 To 7
                p1(j, i) = tref(IndexPointer, i) And 1
                tref(IndexPointer, i) = tref(IndexPointer, i) >> 1
            Next
        Next

        ' Column j takes bit 7 - j, so the most significant bit is leftmost. Bytes 0-7 add 1 and
        ' bytes 8-15 add 2, giving colour 0-3: if byte 0 is &H81 and byte 8 is &H80, the top row's
        ' left pixel is 3 and its right pixel is 1.
        For i As Integer = 0 To 7
            For j As Integer = 0 To 7
                If p1(7 - j, i) = 1 Then
                    PMem(j, i) += 1
                End If
            Next
        Next
        For i As Integer = 0 To 7
            For j As Integer = 0 To 7
                If p1(7 - j, i + 8) = 1 Then
                    PMem(j, i) += 2
                End If
            Next
        Next
        Dim objimage As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(objimage)

        Dim brush0 As New SolidBrush(Color.FromArgb(255, 50, 50, 50))
        Dim brush1 As New SolidBrush(Color.FromArgb(255, 100, 100, 100))
        Dim brush2 As New SolidBrush(Color.FromArgb(255, 200, 200, 200))
        Dim brush3 As New SolidBrush(Color.FromArgb(255, 255, 255, 255))
        Dim brushGo As New SolidBrush(Color.FromArgb(255, 255, 0, 0))
        ' Each pixel becomes an 8x8 square, so the tile fills a 64x64 area, with colour 0 darkest
        ' and 3 white.
        For n As Integer = 0 To 7
            For m As Integer = 0 To 7
                If PMem(m, n) = 0 Then
                    g.FillRectangle(brush0, m * 8, n * 8, 8, 8)
                ElseIf PMem(m, n) = 1 Then
                    g.FillRectangle(brush1, m * 8, n * 8, 8, 8)
                ElseIf PMem(m, n) = 2 Then
                    g.FillRectangle(brush2, m * 8, n * 8, 8, 8)
                ElseIf PMem(m, n) = 3 Then
                    g.FillRectangle(brush3, m * 8, n * 8, 8, 8)

                End If
            Next
        Next
        brush0.Dispose()
        brush1.Dispose()
        brush2.Dispose()
        brush3.Dispose()
        brushGo.Dispose()
        g.Dispose()
        ' The bitmap from the previous paint is disposed before being replaced.
        If Me.PictureBox1.Image IsNot Nothing Then Me.PictureBox1.Image.Dispose()
        Me.PictureBox1.Image = objimage
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The code goes after the selected text rather than replacing it.
        Dim insertPos As Integer = Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength
        Dim LocStr As String

        Dim SelectReadyStr As String
        ' Shifting the slot left twice multiplies it by four, giving the entry's byte offset in X;
        ' slot 5 gives 20.
        SelectReadyStr = _
            vbTab + "lda #" + ComboBox3.Text + vbCrLf + _
            vbTab + "asl a" + vbCrLf + _
            vbTab + "asl a " + vbCrLf + _
            vbTab + "tax" + vbCrLf

        Dim YLocStr As String
        Dim XLocStr As String

        ' Text starting with $ stays an address operand, so lda loads from memory. Anything else
        ' passes through Val and becomes an immediate, and text Val cannot read yields 0.
        If Mid(TextBox2.Text, 1, 1) = "$" Then
            YLocStr = vbTab + "lda " + TextBox2.Text + vbCrLf
        Else
            YLocStr = vbTab + "lda #" + Str(Val(TextBox2.Text)) + vbCrLf
        End If
        ' Y goes to byte 0 of the entry. After three inx, X goes to byte 3. For slot 5 that is
        ' $0314 and $0317. Two dex then reach byte 1, the tile, and one inx byte 2, the palette.
        XLocStr = vbTab + "sta $0300,x" + vbCrLf
        If Mid(TextBox1.Text, 1, 1) = "$" Then
            LocStr = vbTab + "lda " + TextBox1.Text + vbCrLf
        Else
            LocStr = vbTab + "lda #" + Str(Val(TextBox1.Text)) + vbCrLf
        End If

        Dim OK_Str As String
        OK_Str =
            vbTab + "inx" + vbCrLf + _
            vbTab + "inx" + vbCrLf + _
            vbTab + "inx" + vbCrLf + _
            vbTab + "sta $0300,x" + vbCrLf + _
            vbTab + "lda #" + ComboBox1.Text + vbCrLf + _
            vbTab + "dex" + vbCrLf + _
            vbTab + "dex" + vbCrLf + _
            vbTab + "sta $0300,x" + vbCrLf + _
            vbTab + "lda #" + ComboBox2.Text + vbCrLf + _
            vbTab + "inx" + vbCrLf + _
            vbTab + "sta $0300,x" + vbCrLf

        Dim SetStr As String

        SetStr = SelectReadyStr & YLocStr & XLocStr & LocStr & OK_Str
        ' After the insert, the caret returns to the start of the new block.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, SetStr)
        '元に戻す
        Form1.TextBox1.Select(insertPos, 0)
        'フォーカスを戻す
        Form1.TextBox1.Focus()
        'スクロール
        Form1.TextBox1.ScrollToCaret()
        Me.Hide()
        NesProc.Hide()
    End Sub

    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        PalNum = Me.ComboBox2.SelectedIndex
    End Sub

    Private Sub ComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged
        SpriteNum = Me.ComboBox3.SelectedIndex
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub
End Class
