<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KurikaeshiLoop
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextLoopLabel = New System.Windows.Forms.TextBox
        Me.ComboLoopvari = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboJouken = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboZoubun = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboNUM = New System.Windows.Forms.ComboBox
        Me.RadioNormal = New System.Windows.Forms.RadioButton
        Me.RadioObjLoop = New System.Windows.Forms.RadioButton
        Me.CheckChgX = New System.Windows.Forms.CheckBox
        Me.CheckChgY = New System.Windows.Forms.CheckBox
        Me.CheckChgTile = New System.Windows.Forms.CheckBox
        Me.CheckChgStatus = New System.Windows.Forms.CheckBox
        Me.ComboX = New System.Windows.Forms.ComboBox
        Me.ComboY = New System.Windows.Forms.ComboBox
        Me.ComboT = New System.Windows.Forms.ComboBox
        Me.ComboS = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Com1 = New System.Windows.Forms.ComboBox
        Me.Com2 = New System.Windows.Forms.ComboBox
        Me.Com3 = New System.Windows.Forms.ComboBox
        Me.Com4 = New System.Windows.Forms.ComboBox
        Me.ComboInit = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ループ先頭ラベル名"
        '
        'TextLoopLabel
        '
        Me.TextLoopLabel.Location = New System.Drawing.Point(140, 28)
        Me.TextLoopLabel.Name = "TextLoopLabel"
        Me.TextLoopLabel.Size = New System.Drawing.Size(109, 19)
        Me.TextLoopLabel.TabIndex = 2
        '
        'ComboLoopvari
        '
        Me.ComboLoopvari.FormattingEnabled = True
        Me.ComboLoopvari.Location = New System.Drawing.Point(141, 79)
        Me.ComboLoopvari.Name = "ComboLoopvari"
        Me.ComboLoopvari.Size = New System.Drawing.Size(127, 20)
        Me.ComboLoopvari.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ループ継続条件"
        '
        'ComboJouken
        '
        Me.ComboJouken.FormattingEnabled = True
        Me.ComboJouken.Location = New System.Drawing.Point(141, 105)
        Me.ComboJouken.Name = "ComboJouken"
        Me.ComboJouken.Size = New System.Drawing.Size(127, 20)
        Me.ComboJouken.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(274, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "が"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(113, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "より"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(274, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "ならば"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(233, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "ループを続ける"
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(235, 198)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(81, 25)
        Me.OKButton.TabIndex = 11
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(77, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "ループ変数"
        '
        'ComboZoubun
        '
        Me.ComboZoubun.FormattingEnabled = True
        Me.ComboZoubun.Location = New System.Drawing.Point(140, 168)
        Me.ComboZoubun.Name = "ComboZoubun"
        Me.ComboZoubun.Size = New System.Drawing.Size(83, 20)
        Me.ComboZoubun.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(138, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 12)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "ループ変数の増分"
        '
        'ComboNUM
        '
        Me.ComboNUM.FormattingEnabled = True
        Me.ComboNUM.Location = New System.Drawing.Point(12, 106)
        Me.ComboNUM.Name = "ComboNUM"
        Me.ComboNUM.Size = New System.Drawing.Size(83, 20)
        Me.ComboNUM.TabIndex = 18
        '
        'RadioNormal
        '
        Me.RadioNormal.AutoSize = True
        Me.RadioNormal.Location = New System.Drawing.Point(320, 28)
        Me.RadioNormal.Name = "RadioNormal"
        Me.RadioNormal.Size = New System.Drawing.Size(83, 16)
        Me.RadioNormal.TabIndex = 19
        Me.RadioNormal.TabStop = True
        Me.RadioNormal.Text = "NormalLoop"
        Me.RadioNormal.UseVisualStyleBackColor = True
        '
        'RadioObjLoop
        '
        Me.RadioObjLoop.AutoSize = True
        Me.RadioObjLoop.Location = New System.Drawing.Point(320, 50)
        Me.RadioObjLoop.Name = "RadioObjLoop"
        Me.RadioObjLoop.Size = New System.Drawing.Size(70, 16)
        Me.RadioObjLoop.TabIndex = 20
        Me.RadioObjLoop.TabStop = True
        Me.RadioObjLoop.Text = "OBJLoop"
        Me.RadioObjLoop.UseVisualStyleBackColor = True
        '
        'CheckChgX
        '
        Me.CheckChgX.AutoSize = True
        Me.CheckChgX.Location = New System.Drawing.Point(325, 81)
        Me.CheckChgX.Name = "CheckChgX"
        Me.CheckChgX.Size = New System.Drawing.Size(70, 16)
        Me.CheckChgX.TabIndex = 21
        Me.CheckChgX.Text = "Xを変える"
        Me.CheckChgX.UseVisualStyleBackColor = True
        '
        'CheckChgY
        '
        Me.CheckChgY.AutoSize = True
        Me.CheckChgY.Location = New System.Drawing.Point(325, 109)
        Me.CheckChgY.Name = "CheckChgY"
        Me.CheckChgY.Size = New System.Drawing.Size(70, 16)
        Me.CheckChgY.TabIndex = 22
        Me.CheckChgY.Text = "Yを変える"
        Me.CheckChgY.UseVisualStyleBackColor = True
        '
        'CheckChgTile
        '
        Me.CheckChgTile.AutoSize = True
        Me.CheckChgTile.Location = New System.Drawing.Point(325, 140)
        Me.CheckChgTile.Name = "CheckChgTile"
        Me.CheckChgTile.Size = New System.Drawing.Size(86, 16)
        Me.CheckChgTile.TabIndex = 23
        Me.CheckChgTile.Text = "TILEを変える"
        Me.CheckChgTile.UseVisualStyleBackColor = True
        '
        'CheckChgStatus
        '
        Me.CheckChgStatus.AutoSize = True
        Me.CheckChgStatus.Location = New System.Drawing.Point(325, 168)
        Me.CheckChgStatus.Name = "CheckChgStatus"
        Me.CheckChgStatus.Size = New System.Drawing.Size(107, 16)
        Me.CheckChgStatus.TabIndex = 24
        Me.CheckChgStatus.Text = "S(Pallet)を変える"
        Me.CheckChgStatus.UseVisualStyleBackColor = True
        '
        'ComboX
        '
        Me.ComboX.FormattingEnabled = True
        Me.ComboX.Location = New System.Drawing.Point(469, 80)
        Me.ComboX.Name = "ComboX"
        Me.ComboX.Size = New System.Drawing.Size(92, 20)
        Me.ComboX.TabIndex = 25
        '
        'ComboY
        '
        Me.ComboY.FormattingEnabled = True
        Me.ComboY.Location = New System.Drawing.Point(469, 109)
        Me.ComboY.Name = "ComboY"
        Me.ComboY.Size = New System.Drawing.Size(93, 20)
        Me.ComboY.TabIndex = 26
        '
        'ComboT
        '
        Me.ComboT.FormattingEnabled = True
        Me.ComboT.Location = New System.Drawing.Point(469, 140)
        Me.ComboT.Name = "ComboT"
        Me.ComboT.Size = New System.Drawing.Size(93, 20)
        Me.ComboT.TabIndex = 27
        '
        'ComboS
        '
        Me.ComboS.FormattingEnabled = True
        Me.ComboS.Location = New System.Drawing.Point(469, 171)
        Me.ComboS.Name = "ComboS"
        Me.ComboS.Size = New System.Drawing.Size(92, 20)
        Me.ComboS.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(470, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 12)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "加算したり変更する値"
        '
        'Com1
        '
        Me.Com1.FormattingEnabled = True
        Me.Com1.Location = New System.Drawing.Point(588, 81)
        Me.Com1.Name = "Com1"
        Me.Com1.Size = New System.Drawing.Size(86, 20)
        Me.Com1.TabIndex = 30
        '
        'Com2
        '
        Me.Com2.FormattingEnabled = True
        Me.Com2.Location = New System.Drawing.Point(588, 109)
        Me.Com2.Name = "Com2"
        Me.Com2.Size = New System.Drawing.Size(86, 20)
        Me.Com2.TabIndex = 31
        '
        'Com3
        '
        Me.Com3.FormattingEnabled = True
        Me.Com3.Location = New System.Drawing.Point(588, 140)
        Me.Com3.Name = "Com3"
        Me.Com3.Size = New System.Drawing.Size(86, 20)
        Me.Com3.TabIndex = 32
        '
        'Com4
        '
        Me.Com4.FormattingEnabled = True
        Me.Com4.Location = New System.Drawing.Point(590, 171)
        Me.Com4.Name = "Com4"
        Me.Com4.Size = New System.Drawing.Size(83, 20)
        Me.Com4.TabIndex = 33
        '
        'ComboInit
        '
        Me.ComboInit.FormattingEnabled = True
        Me.ComboInit.Location = New System.Drawing.Point(17, 168)
        Me.ComboInit.Name = "ComboInit"
        Me.ComboInit.Size = New System.Drawing.Size(77, 20)
        Me.ComboInit.TabIndex = 34
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 12)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "ループ変数初期値"
        '
        'KurikaeshiLoop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 235)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboInit)
        Me.Controls.Add(Me.Com4)
        Me.Controls.Add(Me.Com3)
        Me.Controls.Add(Me.Com2)
        Me.Controls.Add(Me.Com1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboS)
        Me.Controls.Add(Me.ComboT)
        Me.Controls.Add(Me.ComboY)
        Me.Controls.Add(Me.ComboX)
        Me.Controls.Add(Me.CheckChgStatus)
        Me.Controls.Add(Me.CheckChgTile)
        Me.Controls.Add(Me.CheckChgY)
        Me.Controls.Add(Me.CheckChgX)
        Me.Controls.Add(Me.RadioObjLoop)
        Me.Controls.Add(Me.RadioNormal)
        Me.Controls.Add(Me.ComboNUM)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboZoubun)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboJouken)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboLoopvari)
        Me.Controls.Add(Me.TextLoopLabel)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KurikaeshiLoop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KurikaeshiLoop"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextLoopLabel As System.Windows.Forms.TextBox
    Friend WithEvents ComboLoopvari As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboJouken As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboZoubun As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboNUM As System.Windows.Forms.ComboBox
    Friend WithEvents RadioNormal As System.Windows.Forms.RadioButton
    Friend WithEvents RadioObjLoop As System.Windows.Forms.RadioButton
    Friend WithEvents CheckChgX As System.Windows.Forms.CheckBox
    Friend WithEvents CheckChgY As System.Windows.Forms.CheckBox
    Friend WithEvents CheckChgTile As System.Windows.Forms.CheckBox
    Friend WithEvents CheckChgStatus As System.Windows.Forms.CheckBox
    Friend WithEvents ComboX As System.Windows.Forms.ComboBox
    Friend WithEvents ComboY As System.Windows.Forms.ComboBox
    Friend WithEvents ComboT As System.Windows.Forms.ComboBox
    Friend WithEvents ComboS As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Com1 As System.Windows.Forms.ComboBox
    Friend WithEvents Com2 As System.Windows.Forms.ComboBox
    Friend WithEvents Com3 As System.Windows.Forms.ComboBox
    Friend WithEvents Com4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboInit As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
