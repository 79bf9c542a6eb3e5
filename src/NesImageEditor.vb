''' <summary>
''' Reads the chosen file into bs and splits it into 16-byte rows of data2, one row per 8x8
''' character. Draw8x8 turns one row into 2-bit dots and fills gray squares on canvas through g.
''' Paint copies canvas, recolors the copy and shows it in PictureBox1. Draw8x8 relies on Load
''' having filled data2 and set g first.
''' </summary>
Public Class NesImageEditor
    
    ''' <summary>
    ''' The upper bound is 4096, so bs holds 4097 bytes. When a file is shorter than that, the rest
    ''' of the array stays zero.
    ''' </summary>
    Public bs(4096) As Byte
    ''' <summary>
    ''' Indexed as (character, byte). Load fills rows 0 to 256, and row 256 gets only byte 4096 in
    ''' column 0.
    ''' </summary>
    Public data2(2560, 256) As Byte

    ''' <summary>
    ''' canvas and g are late-bound Object fields that Load points at the same bitmap.
    ''' </summary>
    Public canvas
    Public g

     Private Sub NesImageEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("x1")
        ComboBox1.Items.Add("x2")
        ComboBox1.Items.Add("x4")
        ComboBox1.Items.Add("x8")

        ' Draw8x8 draws into canvas through g, and Paint shows canvas.
        Dim bm As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        g = Graphics.FromImage(bm)
        canvas = bm
        ' With no file chosen nothing is read, and Draw8x8 asks for a file.
        If NewProject.ThatFile <> "" Then
            Dim stream As New System.IO.FileStream(NewProject.ThatFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            stream.Read(bs, 0, bs.Length)
            stream.Close()
        End If

        Dim y, x As Integer
        For i As Integer = 0 To bs.Length - 1
        ' One 16-byte tile per row, as Draw8x8 reads it; byte 300 lands at row 18, column 12.
        y = i \ 16
        x = i Mod 16
            data2(y, x) = bs(i)
        Next i
    End Sub
    '---------------------------------------------------------------------------
    ' グラフィックのキャラクタを描画 (1キャラクタ=8x8ドット)
    '
    '   k      対象グラフィックを格納している配列のキャラクタ番号
    '   OrgX   描画の開始 X座標
    '   OrgY   描画の開始 Y座標
    '
    '---------------------------------------------------------------------------
    Sub Draw8x8(ByVal k As Integer, ByVal OrgX As Integer, ByVal OrgY As Integer)

        ' b0(bit, byte) holds each of the 16 bytes split into single bits.
        Dim b0(10, 16) As Integer
        ' unc(column, row) gets the 2-bit dot value, 0 to 3.
        Dim unc(8, 16) As Integer

        If NewProject.ThatFile = "" Then
            MsgBox("ファイルを開くかプロジェクトを作成してください。")
            Hide()
        Else
            Dim col1 As SolidBrush = New SolidBrush(Color.FromArgb(255, 50, 50, 50))
            Dim col2 As SolidBrush = New SolidBrush(Color.FromArgb(255, 100, 100, 100))
            Dim col3 As SolidBrush = New SolidBrush(Color.FromArgb(255, 200, 200, 200))
            Dim col4 As SolidBrush = New SolidBrush(Color.FromArgb(255, 255, 255, 255))
            Dim col5 As SolidBrush = New SolidBrush(Color.FromArgb(255, 255, 0, 0))

            'b0() 配列格納
            For a As Integer = 0 To 15
                For b As Integer = 0 To 7
                    ' Shifting a copy leaves the tile bytes in data2 for the next drawing.
                    b0(b, a) = (data2(k, a) >> b) And 1
                Next b
            Next a

            'b1格納
            For a As Integer = 0 To 7
                For c As Integer = 0 To 7
                    ' Column c reads bit 7-c, so the high bit is the leftmost dot, and byte a adds
                    ' 1 to row a. For example, if byte 0 is &H81 and byte 8 is &H01, row 0 gets 1
                    ' at column 0 and 3 at column 7.
                    If b0(7 - c, a) = 1 Then unc(c, a) += 1
                Next c
            Next a

            'b2格納
            For a As Integer = 0 To 7
                For c As Integer = 0 To 7
                    ' Bytes 8 to 15 form the second plane and add 2, so each row combines byte a
                    ' with byte a+8.
                    If b0(7 - c, a + 8) = 1 Then unc(c, a) += 2
                Next c
            Next a


            ' d is the dot size in pixels; at 1 a character covers 8x8 pixels starting at (OrgX,
            ' OrgY).
            Dim d As Integer = 1
            'pixel描画
            For a As Integer = 0 To 7
                For b As Integer = 0 To 7
                    ' The values 0 to 3 map to shades from dark gray up to white.
                    If unc(b, a) = 0 Then
                        g.FillRectangle(col1, OrgX + b * d, OrgY + a * d, d, d)
                    ElseIf unc(b, a) = 1 Then
                        g.FillRectangle(col2, OrgX + b * d, OrgY + a * d, d, d)
                    ElseIf unc(b, a) = 2 Then
                        g.FillRectangle(col3, OrgX + b * d, OrgY + a * d, d, d)
                    ElseIf unc(b, a) = 3 Then
                        g.FillRectangle(col4, OrgX + b * d, OrgY + a * d, d, d)
                    End If
                Next b
            Next a

            'Reset
            col1.Dispose()
            col2.Dispose()
            col3.Dispose()
            col4.Dispose()
            col5.Dispose()
        End If
    End Sub

    Private Sub NesImageEditor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim bm As Drawing.Bitmap
        If canvas Is Nothing Then
            ' If Paint runs before Load has set canvas, a blank 512x512 bitmap is shown instead.
            bm = New Bitmap(512, 512)
        Else
            ' Working on a copy leaves canvas itself unchanged by the recoloring.
            bm = New Bitmap(CType(canvas, Image))
        End If

        Dim bm2 As New BitmapPlus(bm)
        bm2.BeginAccess()
        For x As Integer = 0 To bm.Width - 1
            For y As Integer = 0 To bm.Height - 1
                Dim p As Color = bm2.GetPixel(x, y)
                ' Dots with zero red turn orange and others black. The source is always canvas,
                ' so every paint gives the same colors.
                If p.R = 0 Then
                    bm2.SetPixel(x, y, Color.FromArgb(255, 255, 200, 0))
                Else
                    bm2.SetPixel(x, y, Color.FromArgb(255, 0, 0, 0))
                End If
            Next
        Next

        bm2.EndAccess()

        ' Disposing the previous image before the new one is assigned keeps each repaint from
        ' holding on to an old bitmap.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bm
    End Sub

End Class
