<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpriteUpdate
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label
        Me.OK = New System.Windows.Forms.Button
        Me.TextVariaT = New System.Windows.Forms.TextBox
        Me.TextVariaX = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextVariaY = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextVariaP = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextX = New System.Windows.Forms.TextBox
        Me.TextY = New System.Windows.Forms.TextBox
        Me.TextPal = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextOBJNum = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Spriteの変数名T"
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(200, 170)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(118, 20)
        Me.OK.TabIndex = 4
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'TextVariaT
        '
        Me.TextVariaT.Location = New System.Drawing.Point(13, 28)
        Me.TextVariaT.Name = "TextVariaT"
        Me.TextVariaT.Size = New System.Drawing.Size(97, 19)
        Me.TextVariaT.TabIndex = 5
        '
        'TextVariaX
        '
        Me.TextVariaX.Location = New System.Drawing.Point(13, 65)
        Me.TextVariaX.Name = "TextVariaX"
        Me.TextVariaX.Size = New System.Drawing.Size(97, 19)
        Me.TextVariaX.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Spriteの変数名X"
        '
        'TextVariaY
        '
        Me.TextVariaY.Location = New System.Drawing.Point(13, 102)
        Me.TextVariaY.Name = "TextVariaY"
        Me.TextVariaY.Size = New System.Drawing.Size(97, 19)
        Me.TextVariaY.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Spriteの変数名Y"
        '
        'TextVariaP
        '
        Me.TextVariaP.Location = New System.Drawing.Point(13, 139)
        Me.TextVariaP.Name = "TextVariaP"
        Me.TextVariaP.Size = New System.Drawing.Size(97, 19)
        Me.TextVariaP.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Spriteの変数名P"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(196, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "スプライト番号"
        '
        'TextX
        '
        Me.TextX.Location = New System.Drawing.Point(199, 65)
        Me.TextX.Name = "TextX"
        Me.TextX.Size = New System.Drawing.Size(114, 19)
        Me.TextX.TabIndex = 15
        '
        'TextY
        '
        Me.TextY.Location = New System.Drawing.Point(200, 100)
        Me.TextY.Name = "TextY"
        Me.TextY.Size = New System.Drawing.Size(113, 19)
        Me.TextY.TabIndex = 16
        '
        'TextPal
        '
        Me.TextPal.Location = New System.Drawing.Point(199, 139)
        Me.TextPal.Name = "TextPal"
        Me.TextPal.Size = New System.Drawing.Size(112, 19)
        Me.TextPal.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(201, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 12)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "X座標"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(200, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 12)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Y座標"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(201, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 12)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "パレット番号"
        '
        'TextOBJNum
        '
        Me.TextOBJNum.Location = New System.Drawing.Point(198, 28)
        Me.TextOBJNum.Name = "TextOBJNum"
        Me.TextOBJNum.Size = New System.Drawing.Size(113, 19)
        Me.TextOBJNum.TabIndex = 21
        '
        'SpriteUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 202)
        Me.Controls.Add(Me.TextOBJNum)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextPal)
        Me.Controls.Add(Me.TextY)
        Me.Controls.Add(Me.TextX)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextVariaP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextVariaY)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextVariaX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextVariaT)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SpriteUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SpriteUpdate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents TextVariaT As System.Windows.Forms.TextBox
    Friend WithEvents TextVariaX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextVariaY As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextVariaP As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextX As System.Windows.Forms.TextBox
    Friend WithEvents TextY As System.Windows.Forms.TextBox
    Friend WithEvents TextPal As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextOBJNum As System.Windows.Forms.TextBox
End Class
