<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BGOBJ_Show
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
        Me.CheckShowBG = New System.Windows.Forms.CheckBox
        Me.CheckShowOBJ = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckVBlank = New System.Windows.Forms.CheckBox
        Me.CheckVRAMINC = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboShowNamePage = New System.Windows.Forms.ComboBox
        Me.CheckColor = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'CheckShowBG
        '
        Me.CheckShowBG.AutoSize = True
        Me.CheckShowBG.Location = New System.Drawing.Point(38, 12)
        Me.CheckShowBG.Name = "CheckShowBG"
        Me.CheckShowBG.Size = New System.Drawing.Size(76, 16)
        Me.CheckShowBG.TabIndex = 0
        Me.CheckShowBG.Text = "BG非表示"
        Me.CheckShowBG.UseVisualStyleBackColor = True
        '
        'CheckShowOBJ
        '
        Me.CheckShowOBJ.AutoSize = True
        Me.CheckShowOBJ.Location = New System.Drawing.Point(38, 34)
        Me.CheckShowOBJ.Name = "CheckShowOBJ"
        Me.CheckShowOBJ.Size = New System.Drawing.Size(103, 16)
        Me.CheckShowOBJ.TabIndex = 1
        Me.CheckShowOBJ.Text = "スプライト非表示"
        Me.CheckShowOBJ.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(212, 168)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckVBlank
        '
        Me.CheckVBlank.AutoSize = True
        Me.CheckVBlank.Location = New System.Drawing.Point(39, 56)
        Me.CheckVBlank.Name = "CheckVBlank"
        Me.CheckVBlank.Size = New System.Drawing.Size(128, 16)
        Me.CheckVBlank.TabIndex = 3
        Me.CheckVBlank.Text = "VBlank割り込み不可"
        Me.CheckVBlank.UseVisualStyleBackColor = True
        '
        'CheckVRAMINC
        '
        Me.CheckVRAMINC.AutoSize = True
        Me.CheckVRAMINC.Location = New System.Drawing.Point(39, 78)
        Me.CheckVRAMINC.Name = "CheckVRAMINC"
        Me.CheckVRAMINC.Size = New System.Drawing.Size(127, 16)
        Me.CheckVRAMINC.TabIndex = 4
        Me.CheckVRAMINC.Text = "VRAMインクリメント+1"
        Me.CheckVRAMINC.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "表示ネームテーブル番号"
        '
        'ComboShowNamePage
        '
        Me.ComboShowNamePage.FormattingEnabled = True
        Me.ComboShowNamePage.Location = New System.Drawing.Point(38, 115)
        Me.ComboShowNamePage.Name = "ComboShowNamePage"
        Me.ComboShowNamePage.Size = New System.Drawing.Size(74, 20)
        Me.ComboShowNamePage.TabIndex = 7
        '
        'CheckColor
        '
        Me.CheckColor.AutoSize = True
        Me.CheckColor.Location = New System.Drawing.Point(41, 145)
        Me.CheckColor.Name = "CheckColor"
        Me.CheckColor.Size = New System.Drawing.Size(51, 16)
        Me.CheckColor.TabIndex = 8
        Me.CheckColor.Text = "カラー"
        Me.CheckColor.UseVisualStyleBackColor = True
        '
        'BGOBJ_Show
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 200)
        Me.Controls.Add(Me.CheckColor)
        Me.Controls.Add(Me.ComboShowNamePage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckVRAMINC)
        Me.Controls.Add(Me.CheckVBlank)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckShowOBJ)
        Me.Controls.Add(Me.CheckShowBG)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BGOBJ_Show"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BGOBJ_Show"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckShowBG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckShowOBJ As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckVBlank As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVRAMINC As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboShowNamePage As System.Windows.Forms.ComboBox
    Friend WithEvents CheckColor As System.Windows.Forms.CheckBox
End Class
