<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NesProc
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 63)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 33)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "計算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 102)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(102, 33)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "BG_Obj_表示非表示"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 141)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(102, 33)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "OBJ書き換え"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 180)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 33)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "BG読み書き"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(12, 218)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(102, 33)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "BGスクロール"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(120, 63)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(102, 33)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "ループ"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(120, 180)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(102, 33)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "パレットチェンジ(ANIME)"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(120, 218)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(102, 33)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "16x16(BG Write)"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(228, 24)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(100, 33)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "WaitVBlank"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(228, 63)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(99, 32)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "Sound"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(228, 101)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(99, 33)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "VRAM(W/R)"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(335, 63)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(100, 32)
        Me.Button26.TabIndex = 27
        Me.Button26.Text = "スプライト座標セット"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(120, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(102, 33)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "ラベルとジャンプ"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(228, 219)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(98, 32)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "変数宣言"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(120, 140)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(102, 33)
        Me.Button18.TabIndex = 29
        Me.Button18.Text = "OBJ宣言"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(335, 101)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 33)
        Me.Button20.TabIndex = 30
        Me.Button20.Text = "サブルーチン"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(335, 140)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(100, 34)
        Me.Button21.TabIndex = 31
        Me.Button21.Text = "画面をタイルで覆う"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(335, 218)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(99, 32)
        Me.Button23.TabIndex = 33
        Me.Button23.Text = "MyMusic"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(441, 24)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(99, 33)
        Me.Button24.TabIndex = 34
        Me.Button24.Text = "線形探索など"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(441, 63)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(99, 32)
        Me.Button25.TabIndex = 35
        Me.Button25.Text = "スプライトの更新"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 33)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "スプライト移動"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(120, 102)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(102, 33)
        Me.Button16.TabIndex = 36
        Me.Button16.Text = "８ビットの２＾Ｎの剰余"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(228, 141)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(102, 33)
        Me.Button22.TabIndex = 37
        Me.Button22.Text = "SwapRem交換と代入"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(228, 180)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(102, 33)
        Me.Button27.TabIndex = 38
        Me.Button27.Text = "コピーと増分"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'NesProc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 274)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NesProc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NesProc処理"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button

End Class
