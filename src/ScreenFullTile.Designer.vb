<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScreenFullTile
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
        Me.Radio8x8 = New System.Windows.Forms.RadioButton()
        Me.Radio16x16 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Radio8x8
        '
        Me.Radio8x8.AutoSize = True
        Me.Radio8x8.Location = New System.Drawing.Point(19, 19)
        Me.Radio8x8.Name = "Radio8x8"
        Me.Radio8x8.Size = New System.Drawing.Size(94, 16)
        Me.Radio8x8.TabIndex = 0
        Me.Radio8x8.TabStop = True
        Me.Radio8x8.Text = "8x8単位で覆う"
        Me.Radio8x8.UseVisualStyleBackColor = True
        '
        'Radio16x16
        '
        Me.Radio16x16.AutoSize = True
        Me.Radio16x16.Location = New System.Drawing.Point(19, 78)
        Me.Radio16x16.Name = "Radio16x16"
        Me.Radio16x16.Size = New System.Drawing.Size(106, 16)
        Me.Radio16x16.TabIndex = 1
        Me.Radio16x16.TabStop = True
        Me.Radio16x16.Text = "16x16単位で覆う"
        Me.Radio16x16.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(294, 137)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 19)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "覆うデータのアドレス名"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(19, 53)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(275, 19)
        Me.TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "データの作り方は8x8単位ならば古いバージョンのYYCHRですが"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(322, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "16x16単位はEXCELでCSV形式で出力するのがいいかもしれません"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(22, 112)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(272, 19)
        Me.TextBox2.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "覆うデータの値"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(77, 205)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(264, 16)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "画面を隠すときにVBlank割り込み?(8x8も16x16も)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ScreenFullTile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(399, 247)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Radio16x16)
        Me.Controls.Add(Me.Radio8x8)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ScreenFullTile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ScreenFullTile"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Radio8x8 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio16x16 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
